''' <summary>
''' Types one value at a time into the distance, speed, mass and wind boxes and checks the converted
''' boxes that the timer fills. Each expected value is the input converted and then rounded to one
''' decimal. The last test shows how an emptied box is handled.
''' </summary>
Public Class MeasurementsTests

    <Fact>
    Public Sub MetersGiveKilometersNauticalMilesAndFeet()
        Using driver As New FormDriver()
            driver.Type("entMeters", "1852")
            ' 1852 m is 1.852 km, which rounds to 1.9; it is exactly 1 nm, and 6076.1 ft at
            ' 3.28084 ft per metre.
            Assert.Equal("1.9", driver.Box("entKM").Text)
            Assert.Equal("1", driver.Box("entNM").Text)
            Assert.Equal("6076.1", driver.Box("entFeet").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KphGivesKnotsMetersPerSecondAndFeetPerMinute()
        Using driver As New FormDriver()
            driver.Type("entKph", "100")
            ' 100 kph is 53.996 kts and 27.78 m/s, shown as 54 and 27.8; 27.78 m/s is 5468.1
            ' ft/min.
            Assert.Equal("54", driver.Box("entKnots").Text)
            Assert.Equal("27.8", driver.Box("entMS").Text)
            Assert.Equal("5468.1", driver.Box("entFPM").Text)
        End Using
    End Sub

    <Fact>
    Public Sub KilogramsAndPoundsConvertBothWays()
        Using driver As New FormDriver()
            driver.Type("entkg", "100")
            ' One kilogram is 2.2046 lb, so 100 kg becomes 220.5 lb, and 100 lb becomes 45.4 kg.
            Assert.Equal("220.5", driver.Box("entlbs").Text)
            driver.Type("entlbs", "100")
            Assert.Equal("45.4", driver.Box("entkg").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WindFromTheRightAheadGivesCrosswindRAndHeadwind()
        Using driver As New FormDriver()
            driver.Type("rwyhdg", "090")
            driver.Type("windhdg", "120")
            driver.Type("windkts", "20")
            Assert.Equal("10.3", driver.Box("windms").Text)
            ' The wind is 30° right of runway 090, so the crosswind is 20·sin 30° = 10 kts (5.1
            ' m/s) from R and the headwind is 20·cos 30° = 17.3 kts.
            Assert.Equal("10 kts 5.1 m/s R", driver.Box("crosswind").Text)
            Assert.Equal("Headwind component: ", driver.Box("headwind").Text)
            Assert.Equal("17.3 kts 8.9 m/s ", driver.Box("headwindd").Text)
            ' The expected value is what a wind from 000 gives: 90° left of the runway, with all
            ' 20 kts as crosswind.
            driver.Type("windhdg", "-")
            Assert.Equal("20 kts 10.3 m/s L", driver.Box("crosswind").Text)
        End Using
        Using pocket As New FormDriver(New Form1())
            ' Form1 gets the same values with no focus, and one pump is enough for it to show the
            ' same crosswind.
            pocket.Box("windkts").Text = "20"
            pocket.Box("rwyhdg").Text = "090"
            pocket.Box("windhdg").Text = "-"
            pocket.Pump()
            Assert.Equal("20 kts 10.3 m/s L", pocket.Box("crosswind").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WindFromTheLeftBehindGivesCrosswindLAndTailwind()
        Using driver As New FormDriver()
            driver.Type("rwyhdg", "090")
            driver.Type("windhdg", "300")
            driver.Type("windkts", "20")
            ' 300 lies 150° left of 090 on the near side, so the crosswind is 20·sin 150° = 10 kts
            ' from L and the along-runway part, 17.3 kts, points from behind.
            Assert.Equal("10 kts 5.1 m/s L", driver.Box("crosswind").Text)
            Assert.Equal("Tailwind component: ", driver.Box("headwind").Text)
            Assert.Equal("17.3 kts 8.9 m/s ", driver.Box("headwindd").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptiedBoxBecomesZeroButMetarCodeStaysEmpty()
        Using driver As New FormDriver()
            driver.Type("entKph", "100")
            driver.Type("entKph", "")
            ' The emptied box is refilled with 0, and the conversion also becomes 0.
            Assert.Equal("0", driver.Box("entKph").Text)
            Assert.Equal("0", driver.Box("entKnots").Text)
            driver.Type("elev", "1000")
            driver.Type("elev", "")
            Assert.Equal("0", driver.Box("elev").Text)
            ' Elevation 0 leaves the QFE equal to the standard QNH of 1013.21 hPa or 29.92 in.
            Assert.Equal("1013.21", driver.Box("qfehpa").Text)
            Assert.Equal("29.92", driver.Box("qfein").Text)
            driver.Type("entMetar", "")
            ' The METAR code box keeps its empty text instead of getting 0.
            Assert.Equal("", driver.Box("entMetar").Text)
        End Using
    End Sub

End Class
