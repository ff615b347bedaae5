''' <summary>
''' Checks the turn and descent calculators by typing into the avHelper form through FormDriver,
''' then repeats one turn case on Form1, where boxes are set straight away without focus. Expected
''' texts follow from speed, bank and turn angle, or from descent rate and ground speed, rounded for
''' display.
''' </summary>
Public Class ManeuversTests

    <Fact>
    Public Sub TurnGivesRadiusDistanceTimeAndGForce()
        Using driver As New FormDriver()
            driver.Type("speedkts", "270")
            Assert.Equal("500", driver.Box("speedkph").Text)
            CType(driver.Box("bankangle"), TrackBar).Value = 30
            CType(driver.Box("turnangle"), TrackBar).Value = 90
            driver.Pump()
            ' 270 kts is 138.9 m/s, and the radius v²/(g·tan 30°) comes to about 3406 m, shown as
            ' 3.4 km and 1.8 nm.
            Assert.Equal("3.4 km, 1.8 nm", driver.Box("Label31").Text)
            Assert.Equal("3.4 km, 1.8 nm", driver.Box("Label32").Text)
            ' A 90° arc of that radius is about 5350 m, which takes 38.5 s at 138.9 m/s and shows
            ' as 39; the load factor 1/cos 30° is 1.155 and shows as 1.2.
            Assert.Equal("39 seconds", driver.Box("Label35").Text)
            Assert.Equal("1.2", driver.Box("Label40").Text)
            driver.Type("speedkph", "1000")
            Assert.Equal("540", driver.Box("speedkts").Text)
            ' The right arrow raises each TrackBar by one, from 30 to 31 and from 90 to 91.
            driver.PressKey("bankangle", Keys.Right)
            driver.PressKey("turnangle", Keys.Right)
            Assert.Equal("31", driver.Box("Label27").Text)
            Assert.Equal("91", driver.Box("Label28").Text)
        End Using
        Using pocket As New FormDriver(New Form1())
            pocket.Box("speedkts").Text = "270"
            CType(pocket.Box("bankangle"), TrackBar).Value = 30
            CType(pocket.Box("turnangle"), TrackBar).Value = 90
            pocket.Pump()
            Assert.Equal("39 seconds", pocket.Box("resturntime").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DescentGivesDistanceAndTime()
        Using driver As New FormDriver()
            driver.Type("cdm", "3000")
            Assert.Equal("9843", driver.Box("cdft").Text)
            ' TrackBar2 at 50 reads as 5 m/s and TrackBar1 at 500 as 500 kph, so 3000 m takes 600
            ' s, which is 10 min, and covers 83.3 km.
            CType(driver.Box("TrackBar2"), TrackBar).Value = 50
            CType(driver.Box("TrackBar1"), TrackBar).Value = 500
            driver.Type("cdft", "9843")
            Assert.Equal("3000", driver.Box("cdm").Text)
            Assert.Equal("5 m/s, 984 feet/min", driver.Box("Label52").Text)
            Assert.Equal("500 kph, 270 knots", driver.Box("Label50").Text)
            Assert.Equal("83.3 km, 45 nm", driver.Box("Label57").Text)
            Assert.Equal("10 min", driver.Box("Label38").Text)
        End Using
    End Sub

End Class
