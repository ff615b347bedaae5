''' <summary>
''' Checks the pressure conversions and the QFE and transition-level figures derived from the field
''' elevation, on avHelper and then on Form1. QFE here lies one inch of mercury below QNH per 1000
''' ft.
''' </summary>
Public Class WeatherTests

    <Fact>
    Public Sub QnhConvertsAndGivesQfeAtTheElevation()
        Using driver As New FormDriver()
            driver.Type("elevm", "304.8")
            Assert.Equal("1000", driver.Box("elev").Text)
            driver.Type("hpaEnt", "1013.21")
            ' 1013.21 hPa times 0.75006 is 759.97 mmHg, and divided by 33.864 it is 29.92 inHg.
            Assert.Equal("759.97", driver.Box("mmEnt").Text)
            Assert.Equal("29.92", driver.Box("inEnt").Text)
            ' 1000 ft takes off 1 inHg, which is 33.86 hPa: 1013.21 − 33.86 = 979.35 hPa, 734.57
            ' mm, 28.92 in.
            Assert.Equal("979.35", driver.Box("qfehpa").Text)
            Assert.Equal("734.57", driver.Box("qfemm").Text)
            Assert.Equal("28.92", driver.Box("qfein").Text)
            driver.Type("mmEnt", "750.06")
            Assert.Equal("1000", driver.Box("hpaEnt").Text)
            Assert.Equal("29.53", driver.Box("inEnt").Text)
            ' The QFE in inches stays 1 below the new QNH of 29.53.
            Assert.Equal("28.53", driver.Box("qfein").Text)
            driver.Type("inEnt", "29.92")
            Assert.Equal("1013.21", driver.Box("hpaEnt").Text)
            Assert.Equal("759.97", driver.Box("mmEnt").Text)
            Assert.Equal("734.57", driver.Box("qfemm").Text)
            ' With the elevation read as nothing, the QFE equals the QNH.
            driver.Type("elev", "-")
            Assert.Equal("1013.21", driver.Box("qfehpa").Text)
        End Using
        Using pocket As New FormDriver(New Form1())
            pocket.Box("elev").Text = "1000"
            ' No pump comes before the assert, so Form1 shows its result as soon as the text is
            ' set.
            Assert.Equal("979.35", pocket.Box("qfehpa").Text)
            pocket.Box("elev").Text = "-"
            Assert.Equal("1013.21", pocket.Box("qfehpa").Text)
        End Using
    End Sub

    <Fact>
    Public Sub TransitionLevelLosesThousandFeetPerInchOfQfeBelowStandard()
        Using driver As New FormDriver()
            driver.Type("elev", "1000")
            Assert.Equal("304.8", driver.Box("elevm").Text)
            driver.Type("hpaEnt", "1013.21")
            driver.Type("tlfeet", "5000")
            Assert.Equal("1524", driver.Box("tlmeters").Text)
            ' The QFE is 1 inHg below standard, so 5000 ft loses 1000 ft and gives 4000 ft, or
            ' 1219.2 m.
            Assert.Equal("4000", driver.Box("kvfeet").Text)
            Assert.Equal("1219.2", driver.Box("kvmeters").Text)
            driver.Type("tlmeters", "1000")
            Assert.Equal("3280.8", driver.Box("tlfeet").Text)
            ' 1000 m is 3280.8 ft, less 1000 gives 2280.8 ft, which is 695.2 m.
            Assert.Equal("2280.8", driver.Box("kvfeet").Text)
            Assert.Equal("695.2", driver.Box("kvmeters").Text)
        End Using
    End Sub

End Class
