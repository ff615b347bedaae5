Public Class MeasurementsTests

    <Fact>
    Public Sub MetersGiveKilometersNauticalMilesAndFeet()
        Using driver As New FormDriver()
            driver.Type("entMeters", "1852")
            Assert.Equal("1.9", driver.Box("entKM").Text)
            Assert.Equal("1", driver.Box("entNM").Text)
            Assert.Equal("6076.1", driver.Box("entFeet").Text)
        End Using
    End Sub

End Class
