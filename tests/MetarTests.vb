' Needs the METAR stand-ins of stubs/metar.sh running, as tests/run.sh starts them.
Public Class MetarTests

    Private Shared Function StationFile(ByVal icao As String) As String
        ' The folder walk starts at the test binaries and climbs until it finds the folder that
        ' holds stubs.
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.Directory.Exists(IO.Path.Combine(folder, "stubs"))
            ' BaseDirectory ends in a slash, and GetDirectoryName would return that same folder
            ' unless the slash is trimmed, so the loop would never move up.
            folder = IO.Path.GetDirectoryName(folder.TrimEnd("/"c))
        Loop
        Return IO.File.ReadAllText(IO.Path.Combine(folder, "stubs/data/observations/metar/stations/" & icao & ".TXT"))
    End Function

    Private Shared Sub GetMetar(ByVal driver As FormDriver, ByVal icao As String)
        driver.Type("entMetar", icao)
        CType(driver.Box("Button1"), Button).PerformClick()
        ' Type has already pumped once, and this second pump gives the fetch started by the click
        ' more time to finish.
        driver.Pump()
    End Sub

    ''' <summary>Gets the METAR and returns the text of the message box that this shows.</summary>
    Private Shared Function GetMetarMessage(ByVal driver As FormDriver, ByVal icao As String) As String
        Dim shown As String = Nothing
        ' MsgBox is modal: this timer ticks inside its loop, reads Mono's message box text and
        ' closes it.
        Dim closer As New Timer With {.Interval = 100, .Enabled = True}
        ' Every form open other than the driver's is taken to be the message box; only the first
        ' one found is read and closed.
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms
                                        If open IsNot driver.Form Then
                                            shown = open.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(open)
                                            open.Close()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        ' GetMetar returns only after the timer has closed the modal box, so shown is set by this
        ' point.
        GetMetar(driver, icao)
        ' Disposing the timer stops it from closing forms opened later in the test.
        closer.Dispose()
        Return shown
    End Function

    <Fact>
    Public Sub NoaaGivesTheStationFile()
        Using driver As New FormDriver()
            GetMetar(driver, "UUEE")
            ' The default source fills TextBox1 with the whole station file and leaves the
            ' progress bar at 5.
            Assert.Equal(StationFile("UUEE"), driver.Box("TextBox1").Text)
            Assert.Equal(5, CType(driver.Box("ProgressBar1"), ProgressBar).Value)
            ' A station with no file shows a message containing (550), keeps the earlier text and
            ' resets the progress bar to 0.
            Assert.Contains("(550)", GetMetarMessage(driver, "ZZZZ"))
            Assert.Equal(StationFile("UUEE"), driver.Box("TextBox1").Text)
            Assert.Equal(0, CType(driver.Box("ProgressBar1"), ProgressBar).Value)
        End Using
    End Sub

    <Fact>
    Public Sub VatsimGivesTheReportLine()
        Using driver As New FormDriver()
            driver.OpenTab(driver.Box("RadioButton2"))
            CType(driver.Box("RadioButton2"), RadioButton).Checked = True
            GetMetar(driver, "EGLL")
            ' The second source returns only the second line of the station file, so the file is
            ' split on LF to match.
            Assert.Equal(StationFile("EGLL").Split(ControlChars.Lf)(1), driver.Box("TextBox1").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShortCodeShowsMessageAndFetchesNothing()
        Using driver As New FormDriver()
            Dim before As String = driver.Box("TextBox1").Text
            ' A three-letter code stops at this message, and TextBox1 keeps its earlier text.
            Assert.Equal("Enter correct ICAO code", GetMetarMessage(driver, "UUE"))
            Assert.Equal(before, driver.Box("TextBox1").Text)
        End Using
    End Sub

End Class
