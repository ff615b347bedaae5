' Aviation helper form whose timer rebuilds every calculator on each tick from the current text of
' its controls. In each unit converter the focused box is the source, and its sibling boxes are
' overwritten with converted values, so typing into any box in a group updates the rest. The same
' tick derives turn radius, turn distance and turn time from the bank and turn sliders, a descent
' distance and time from two track bars, and runway wind components from the wind boxes. Pressure
' and elevation edits feed the QFE boxes, which the kvfeet and kvmeters results then read. A
' button downloads a METAR report for a four-letter station code, over FTP or HTTP depending on
' the radio buttons, into TextBox1.
Imports System.Net
Imports System.IO

Public Class avHelper

    Private Sub avHelper_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Nothing is kept between ticks: every output is recomputed from control text each time. Each
    ''' conversion branch runs only while its own control has focus and writes only the other boxes,
    ''' so a box being typed in never has its siblings' values written back into it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Dim transitionlevel As Double
        Dim headwind As Double
        Dim crosswind As Double
        Dim WindDir As String
        Dim windrad As Double
        Dim rwyrad As Double
        Dim gs As Double
        Dim speed As Double
        Dim trad As Double
        Dim finalradius As Double
        Dim turndistance As Double
        Dim bankradian As Double
        Dim airspeed As Double
        Dim roll As Double
        Dim circletime As Double




       ' An emptied focused box becomes 0 so the string-to-number conversions below
       ' always get a number. The two speed boxes get the same treatment even without focus,
       ' because the turn math reads them every tick.
       If Me.ActiveControl.Text = "" Then
            Me.ActiveControl.Text = 0
        End If
        If speedkph.Text = "" Then
            speedkph.Text = "0"
        End If
        If speedkts.Text = "" Then
            speedkts.Text = "0"
        End If

        ' Read before the tlmeters branch updates tlfeet, so kvfeet first uses the old tlfeet
        ' value after a tlmeters edit; the next tick, with focus unchanged, picks up the new one.
        transitionlevel = Val(tlfeet.Text)

        ' The zero fill above also reaches the station-code box and the report box when either is
        ' focused and empty; this check and the next one clear them again, so those two boxes stay
        ' blank instead of showing 0.
        If Me.ActiveControl Is entMetar Then
            If entMetar.Text = "0" Then
                entMetar.Text = ""

            End If
        End If

        If Me.ActiveControl Is TextBox1 Then
            If TextBox1.Text = "0" Then
                TextBox1.Text = ""

            End If
        End If


        ' Whole knots from kph: 300 kph times 0.539956803 gives 161.99, shown as 162.
        If Me.ActiveControl Is speedkph Then
            speedkts.Text = Math.Round(Val(speedkph.Text) * 0.539956803, 0)

        End If

        If Me.ActiveControl Is speedkts Then
            speedkph.Text = Math.Round(Val(speedkts.Text) / 0.539956803, 0)
        End If

        ' Skipped while elevation is empty; the GoTo only jumps past this block, so the checks
        ' after the label still run. kvfeet subtracts 1000 ft for each inHg that qfein is below
        ' 29.92: with 5000 in tlfeet and 28.92 in qfein, kvfeet is 4000 and kvmeters 1219.2.
        If Me.ActiveControl Is tlmeters Then
            If elev.Text = "" Then
                GoTo EndHereMetersOrFeet1
            End If
            tlfeet.Text = Math.Round(Val(tlmeters.Text) * 3.2808399, 1)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)

        End If
EndHereMetersOrFeet1:
        If Me.ActiveControl Is tlfeet Then
            If elev.Text = "" Then
                GoTo EndHereMetersOrFeet2
            End If
            tlmeters.Text = Math.Round(Val(tlfeet.Text) / 3.2808399, 1)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)

        End If
EndHereMetersOrFeet2:
        If Me.ActiveControl Is entMeters Then

            ' 1852 m per nautical mile: 1852 m gives 6076.1 ft, 1 NM and 1.9 km after rounding to
            ' one decimal.
            entFeet.Text = Math.Round(Val(entMeters.Text) * 3.2808399, 1)
            entNM.Text = Math.Round(Val(entMeters.Text) / 1852, 1)
            entKM.Text = Math.Round(Val(entMeters.Text) / 1000, 1)
        End If

        If Me.ActiveControl Is entKM Then

            entFeet.Text = Math.Round(Val(entKM.Text) * 3.2808399 * 1000, 1)
            entNM.Text = Math.Round(Val(entKM.Text) / 1.852, 1)
            entMeters.Text = Math.Round(Val(entKM.Text) * 1000, 1)
        End If

        If Me.ActiveControl Is entNM Then

            entFeet.Text = Math.Round(Val(entNM.Text) * 6076.11549, 1)
            entKM.Text = Math.Round(Val(entNM.Text) * 1.852, 1)
            entMeters.Text = Math.Round(Val(entNM.Text) * 1.852 * 1000, 1)
        End If

        If Me.ActiveControl Is entFeet Then

            entMeters.Text = Math.Round(Val(entFeet.Text) / 3.2808399, 1)
            entNM.Text = Math.Round(Val(entFeet.Text) / 6076.11549, 1)
            entKM.Text = Math.Round(Val(entFeet.Text) / 3.2808399 / 1000, 1)
        End If

        If Me.ActiveControl Is elev Then

            elevm.Text = Math.Round(Val(elev.Text) / 3.2808399, 1)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
        End If


        ' Writing elev.Text here raises elev_TextChanged, which refreshes the three QFE boxes for
        ' the new elevation before the kv lines below run.
        If Me.ActiveControl Is elevm Then
            elev.Text = Math.Round(Val(elevm.Text) * 3.2808399, 1)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)


        End If
        ' 100 kph gives 54 knots, 27.8 m/s and 5468.1 ft/min.
        If Me.ActiveControl Is entKph Then
            entKnots.Text = Math.Round(Val(entKph.Text) * 0.539956803, 1)
            entMS.Text = Math.Round(Val(entKph.Text) * 1000 / 3600, 1)
            entFPM.Text = Math.Round(Val(entKph.Text) * 54.6806649, 1)

        End If

        If Me.ActiveControl Is entKnots Then

            entKph.Text = Math.Round(Val(entKnots.Text) / 0.539956803, 1)
            entMS.Text = Math.Round(Val(entKnots.Text) * 0.514444444, 1)
            entFPM.Text = Math.Round(Val(entKnots.Text) * 101.268591, 1)

        End If

        If Me.ActiveControl Is entMS Then

            entKph.Text = Math.Round(Val(entMS.Text) * 3.6, 1)
            entKnots.Text = Math.Round(Val(entMS.Text) / 0.514444444, 1)
            entFPM.Text = Math.Round(Val(entMS.Text) * 196.850393701, 1)
        End If


        ' The wind-component math reads windkts, so a speed typed in m/s reaches it only through
        ' this conversion, already rounded to one decimal.
        If Me.ActiveControl Is windms Then

            windkts.Text = Math.Round(Val(windms.Text) / 0.514444444, 1)
        End If

        If Me.ActiveControl Is windkts Then

            windms.Text = Math.Round(Val(windkts.Text) * 0.514444444, 1)
        End If

        If Me.ActiveControl Is entFPM Then

            entKph.Text = Math.Round(Val(entFPM.Text) * 0.018288, 1)
            entKnots.Text = Math.Round(Val(entFPM.Text) * 0.00987473002, 1)
            entMS.Text = Math.Round(Val(entFPM.Text) / 196.850393701, 1)

        End If



        If Me.ActiveControl Is entkg Then
            entlbs.Text = Math.Round(Val(entkg.Text) * 2.20462, 1)
        End If

        If Me.ActiveControl Is entlbs Then
            entkg.Text = Math.Round(Val(entlbs.Text) / 2.20462, 1)
        End If

        ' Rounded to whole units. cdm is the height the descent calculation below divides by the
        ' descent rate.
        If Me.ActiveControl Is cdm Then

            cdft.Text = Math.Round(Val(cdm.Text) * 3.2808399, 0)

        End If

        If Me.ActiveControl Is cdft Then

            cdm.Text = Math.Round(Val(cdft.Text) / 3.2808399, 0)

        End If

        ' One inHg figure drives all three QFE boxes (hPa, mm and inHg), so they stay consistent
        ' with each other. Each QNH unit box is written only while another one has focus.
        If Me.ActiveControl Is hpaEnt Then
            If elev.Text = "" Then
                GoTo EndHereHPAINHG
            End If
            mmEnt.Text = Math.Round(Val(hpaEnt.Text) * 0.750061682704, 2)
            inEnt.Text = Math.Round(Val(hpaEnt.Text) * 0.02953, 2)
            ' Converts QNH to inHg and takes off 1 inHg per 1000 ft of elevation in feet. For
            ' example, 1013.21 hPa at 1000 ft gives 28.92 inHg, 979.35 hPa and 734.57 mm.
            qfehpa.Text = Math.Round((((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) / 0.02953), 2)
            qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) * 25.4, 2)
            qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000, 2)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)


        End If
EndHereHPAINHG:
        ' This branch has no elevation check; Val reads an empty elevation as 0, which makes QFE
        ' equal QNH. The QFE lines re-read hpaEnt after it is written, so they start from hPa
        ' already rounded to two decimals.
        If Me.ActiveControl Is mmEnt Then

            hpaEnt.Text = Math.Round(Val(mmEnt.Text) / 0.750061682704, 2)
            inEnt.Text = Math.Round(Val(mmEnt.Text) / 25.4, 2)
            qfehpa.Text = Math.Round((((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) / 0.02953), 2)
            qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) * 25.4, 2)
            qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000, 2)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)


        End If


        If Me.ActiveControl Is inEnt Then


            hpaEnt.Text = Math.Round(Val(inEnt.Text) / 0.02953, 2)
            mmEnt.Text = Math.Round(Val(inEnt.Text) * 25.4, 2)
            qfehpa.Text = Math.Round((((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) / 0.02953), 2)
            qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) * 25.4, 2)
            qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000, 2)
            kvfeet.Text = Math.Round(transitionlevel - (29.92 - qfein.Text) * 1000, 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)


        End If


        'Turns

        speed = Val(speedkph.Text) * 1000 / 3600

        bankradian = bankangle.Value * 0.017453292519943295
        trad = turnangle.Value * 0.017453292519943295

        roll = Math.Tan(bankradian)
        ' r = v squared over (g times tan of bank), in meters, then rounded to km. At 360 kph (100
        ' m/s) and 30 degrees of bank: 10000 / (9.81 * 0.5774) is 1765.5 m, shown as 1.8 km.
        finalradius = Math.Round(((speed ^ 2) / (9.81 * roll)) / 1000, 1)
        ' Distance from turn start to the point abeam the new track is r times tan of half the
        ' turn. It uses the already rounded radius, so a 90-degree turn at 1.8 km gives 1.8 km
        ' (1.0 nm).
        turndistance = finalradius * Math.Tan(trad / 2)


        Label31.Text = finalradius & " km" & ", " & Math.Round(finalradius / 1.852, 1) & " nm"
        Label32.Text = Math.Round(turndistance, 1) & " km" & ", " & Math.Round(turndistance / 1.852, 1) & " nm"

        ' Knots to ft/s, matching the 32.2 ft/s² gravity below. At 194 kts (327.4 ft/s) and 30
        ' degrees of bank, a full circle takes about 110.7 s, so a 90-degree turn shows 28
        ' seconds.
        airspeed = Val(speedkts.Text) * 1.68780986

        ' circletime is the time for a full circle and gs is that time per degree. Below, gs is
        ' reused for the descent distance.
        circletime = 6.283185307179586 * airspeed / ((32.2 * Math.Tan(bankradian)))
        gs = circletime / 360


        Label35.Text = Math.Round(gs * turnangle.Value, 0) & " seconds"


        'TOD

        Label52.Text = (TrackBar2.Value / 10) & " m/s" & ", " & Math.Round(((TrackBar2.Value * 196.850393701) / 10), 0) & " feet/min"
        ' TrackBar1 holds ground speed in kph, while TrackBar2 holds the descent rate in tenths of
        ' m/s, which is why its label divides by 10.
        Label50.Text = TrackBar1.Value & " kph" & ", " & Math.Round((TrackBar1.Value * 0.539956803), 0) & " knots"

        ' cdm divided by TrackBar2 and times 10 is the descent time in seconds; times speed in m/s
        ' and divided by 1000, it gives km. 3000 m at 5 m/s (TrackBar2 = 50) and 360 kph gives 60
        ' km, or 32.4 nm.
        gs = (Val(cdm.Text) / TrackBar2.Value * ((TrackBar1.Value * 0.277777778))) / 100 'метры в секунду

        Label57.Text = Math.Round(gs, 1) & " km" & ", " & Math.Round(gs * 0.539956803, 1) & " nm"


        ' Distance over speed in hours, times 60: the 60 km at 360 kph above shows 10 min, the
        ' same as 3000 m at 5 m/s.
        Label38.Text = Math.Round((gs / TrackBar1.Value * 100) * 0.6, 0) & " min"




        'Wind components

        Label40.Text = Math.Round(1 / Math.Cos(bankradian), 1)


        ' Angles are runway heading minus wind direction. With runway 360 and wind from 030 at 20
        ' kts, crosswind is +10 (from the right) and headwind is -17.3; a negative headwind value
        ' means wind against the aircraft.
        Dim WindOrientation As String
        WindOrientation = "Headwind component: "
        windrad = Val(windhdg.Text) * 0.017453292519943295
        rwyrad = Val(rwyhdg.Text) * 0.017453292519943295
        crosswind = -Math.Sin(rwyrad - windrad) * Val(windkts.Text)

        headwind = -Math.Cos(rwyrad - windrad) * Val(windkts.Text)
        ' Both values are turned positive for display, and the sign is kept only in the labels. An
        ' exact zero crosswind shows R, and an exact zero along-runway component keeps the
        ' Headwind text.
        WindDir = "R" ' Direction of crosswind
        If crosswind > 0 Then
            WindDir = "R"
        End If
        If crosswind < 0 Then
            crosswind = -crosswind
            WindDir = "L"
        End If


        If headwind > 0 Then
            WindOrientation = "Tailwind component: "
        End If


        If headwind < 0 Then
            headwind = -headwind
            WindOrientation = "Headwind component: "
        End If


        ' Me. is needed because the local variables crosswind and headwind hide the controls of
        ' the same name. Dividing knots by 1.94384449 gives m/s.
        Me.crosswind.Text = Math.Round(crosswind, 1) & " kts " & Math.Round(crosswind / 1.94384449, 1) & " m/s " & WindDir
        Me.headwind.Text = WindOrientation
        headwindd.Text = Math.Round(headwind, 1) & " kts " & Math.Round(headwind / 1.94384449, 1) & " m/s "




    End Sub

    Private Sub entMeters_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles entMeters.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    ''' <summary>
    ''' Codes of three characters or fewer get a message, and exactly four start a download. Longer
    ''' codes fall through the Select and do nothing.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Select Case Len(entMetar.Text)
            Case Is <= 3
                MsgBox("Enter correct ICAO code")
            Case 4
                Try
                    If RadioButton1.Checked = True Then
                        ProgressBar1.Value = 0
                        ' The station code is appended exactly as typed to form the file name. The
                        ' progress bar values 0 to 5 only mark how far the request has got.
                        Dim req As FtpWebRequest = FtpWebRequest.Create("ftp://tgftp.nws.noaa.gov/data/observations/metar/stations/" & entMetar.Text & ".TXT")


                        ProgressBar1.Value = 1
                        ' The Using blocks close the response and the reader even when reading
                        ' throws. The whole body is read at once and replaces TextBox1's text.
                        Using rsp As FtpWebResponse = req.GetResponse


                            ProgressBar1.Value = 2
                            Using rdr As New StreamReader(rsp.GetResponseStream)
                                ProgressBar1.Value = 3
                                Dim str As String = rdr.ReadToEnd
                                ProgressBar1.Value = 4
                                TextBox1.Text = str
                                ProgressBar1.Value = 5
                            End Using
                        End Using
                    End If

                    If RadioButton2.Checked = True Then
                        ProgressBar1.Value = 0
                        ' Same sequence as the FTP branch, with the code sent as a query
                        ' parameter. Only WebException is caught, so other exceptions escape this
                        ' handler.
                        Dim dreq As HttpWebRequest = HttpWebRequest.Create("http://usa-s1.vatsim.net/data/metar.php?id=" & entMetar.Text)
                        ProgressBar1.Value = 1
                        Using drsp As HttpWebResponse = dreq.GetResponse
                            ProgressBar1.Value = 2


                            Using drdr As New StreamReader(drsp.GetResponseStream)
                                ProgressBar1.Value = 3
                                Dim dstr As String = drdr.ReadToEnd
                                ProgressBar1.Value = 4
                                TextBox1.Text = dstr
                                ProgressBar1.Value = 5
                            End Using
                        End Using
                    End If
                Catch ex As WebException
                    ' An unknown station or a failed connection leaves the last report in place.
                    ProgressBar1.Value = 0
                    MsgBox(ex.Message)
                End Try

        End Select

    End Sub

    Private Sub hpaEnt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles hpaEnt.TextChanged

    End Sub


    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub


    Private Sub qfehpa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles qfehpa.TextChanged

    End Sub

    ''' <summary>
    ''' Runs whenever elevation text changes, whatever has focus, including writes from the timer's
    ''' elevm branch. Writing 0 into an empty box raises this event again, so the nested call
    ''' computes first and the outer call repeats the same work. kvfeet is not updated here; the
    ''' timer branches do that.
    ''' </summary>
    Private Sub elev_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elev.TextChanged
        If elev.Text = "" Then
            elev.Text = 0
        End If
        qfehpa.Text = Math.Round((((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) / 0.02953), 2)

        qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000) * 25.4, 2)
        qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - Val(elev.Text) / 1000, 2)

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    Private Sub tlfeet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tlfeet.TextChanged

    End Sub

    Private Sub TabPage2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage2.Click

    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub TabPage1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub ProgressBar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub


    ''' <summary>
    ''' Only mirrors the slider into its label; the turn math in the timer reads bankangle.Value
    ''' directly every tick.
    ''' </summary>
    Private Sub bankangle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bankangle.Scroll
        Label27.Text = bankangle.Value
    End Sub

    Private Sub turnangle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles turnangle.Scroll
        Label28.Text = turnangle.Value
    End Sub

    Private Sub TabPage3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage3.Click

    End Sub

    Private Sub GroupBox7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox7.Enter

    End Sub


    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll

    End Sub

    Private Sub cdkph_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub entMS_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles entMS.TextChanged

    End Sub

    Private Sub speedkph_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles speedkph.TextChanged

    End Sub

    Private Property request() As Object
        Get
        End Get
        Set(ByVal value As Object)
        End Set
    End Property
End Class
