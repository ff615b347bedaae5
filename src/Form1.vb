''' <summary>
''' A Windows form of aviation unit converters and flight calculators that updates from a timer
''' instead of from each box's own events. On each tick the Tick handler takes whichever input box
''' has focus as the source and overwrites its partner boxes with converted values. It then
''' recomputes turn radius, lead-up distance, turn time, load factor, a distance and time from two
''' track bars, and runway wind components from the current values. Pressure and elevation feed the
''' QFE boxes, and QFE in inches feeds the kvfeet/kvmeters correction, so QFE has to be updated
''' before that correction is read. The many TextChanged handlers put "0" into any emptied box so
''' that later arithmetic still has a number.
''' </summary>
Public Class Form1

    Private Sub Form1_KeyDown(ByVal sender As Object, _
  ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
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

    Private Sub elev_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles elev.TextChanged
        ' An emptied box is set back to 0, which raises this handler once more with "0", so the
        ' QFE lines below never work from a blank elevation.
        If elev.Text = "" Then elev.Text = 0

        ' QFE is QNH in inches less one inch per 1000 ft of elevation. For example, 1013.21 hPa is
        ' 29.92 in, so at 1000 ft it gives 28.92 in, 734.57 mm and 979.35 hPa.
        qfehpa.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) / 0.02953, 2)
        qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) * 25.4, 2)
        qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000), 2)

    End Sub

    ''' <summary>
    ''' Only one control can have focus, so at most one of the focus-guarded conversion blocks
    ''' writes on a tick, while the radius, time, track-bar and wind results below are recomputed on
    ''' every tick. Derived boxes are overwritten each tick, so typing into either box of a pair
    ''' makes it the source from the next tick on.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If speedkph.Text = "" Then speedkph.Text = "0"
        If speedkts.Text = "" Then speedkts.Text = "0"

        ' Knots become kph by dividing by 0.539956803 knots per kph, rounded to whole units; for
        ' example 250 kts gives 463 kph.
        If speedkts.Focused = True Then
            speedkph.Text = Math.Round(Val(speedkts.Text) / 0.539956803, 0)
            speedkts.Focus()
        End If

        If speedkph.Focused = True Then
            speedkts.Text = Math.Round(Val(speedkph.Text) * 0.539956803, 0)
            speedkph.Focus()
        End If

        ' Metres become feet, and the feet value is then corrected by 1000 ft per inch of
        ' difference between 29.92 and the current QFE in inches.
        If tlmeters.Focused = True Then
            If elev.Text = "" Then
                GoTo EndHereMetersOrFeet1
            End If
            tlfeet.Text = Math.Round(Val(tlmeters.Text) * 3.2808399, 1)
            ' For example, 5000 ft with qfein at 28.92 gives 5000 - 1000 = 4000 ft, which is
            ' 1219.2 m on the next line.
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            tlmeters.Focus()
        End If
EndHereMetersOrFeet1:
        If tlfeet.Focused = True Then
            If elev.Text = "" Then
                GoTo EndHereMetersOrFeet2
            End If
            tlmeters.Text = Math.Round(Val(tlfeet.Text) / 3.2808399, 1)
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            tlfeet.Focus()
        End If
EndHereMetersOrFeet2:
        ' Distance uses 1852 m per nautical mile; for example 1852 m gives 6076.1 ft, 1.0 nm and
        ' 1.9 km.
        If entMeters.Focused = True Then
            entFeet.Text = Math.Round(Val(entMeters.Text) * 3.2808399, 1)
            entNM.Text = Math.Round(Val(entMeters.Text) / 1852, 1)
            entKM.Text = Math.Round(Val(entMeters.Text) / 1000, 1)
            entMeters.Focus()
        End If

        If entKM.Focused = True Then
            entFeet.Text = Math.Round(Val(entKM.Text) * 3.2808399 * 1000, 1)
            entNM.Text = Math.Round(Val(entKM.Text) / 1.852, 1)
            entMeters.Text = Math.Round(Val(entKM.Text) * 1000, 1)
            entKM.Focus()
        End If

        If entNM.Focused = True Then
            ' 6076.11549 is the number of feet in one nautical mile, which matches 1852 m times
            ' 3.2808399.
            entFeet.Text = Math.Round(Val(entNM.Text) * 6076.11549, 1)
            entKM.Text = Math.Round(Val(entNM.Text) * 1.852, 1)
            entMeters.Text = Math.Round(Val(entNM.Text) * 1.852 * 1000, 1)
            entNM.Focus()
        End If

        If entFeet.Focused = True Then
            entMeters.Text = Math.Round(Val(entFeet.Text) / 3.2808399, 1)
            entNM.Text = Math.Round(Val(entFeet.Text) / 6076.11549, 1)
            entKM.Text = Math.Round(Val(entFeet.Text) / 3.2808399 / 1000, 1)
            entFeet.Focus()
        End If

        ' Typing into elev has already run elev_TextChanged, so qfein holds the new QFE by the
        ' time kvfeet is recomputed here.
        If elev.Focused = True Then
            elevm.Text = Math.Round(Val(elev.Text) / 3.2808399, 1)
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            elev.Focus()
        End If

        If elevm.Focused = True Then
            ' Setting elev.Text raises elev_TextChanged before the next line runs, so the QFE
            ' boxes are current when kvfeet reads qfein.
            elev.Text = Math.Round(Val(elevm.Text) * 3.2808399, 1)
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            elevm.Focus()
        End If

        ' For example, 100 kph gives 54.0 kts, 27.8 m/s and 5468.1 ft/min.
        If entKph.Focused = True Then
            entKnots.Text = Math.Round(Val(entKph.Text) * 0.539956803, 1)
            entMS.Text = Math.Round(Val(entKph.Text) * 1000 / 3600, 1)
            ' 54.6806649 is 1000 m per km times 3.2808399 ft per m, divided by 60 minutes, which
            ' gives ft/min per kph.
            entFPM.Text = Math.Round(Val(entKph.Text) * 54.6806649, 1)
            entKph.Focus()
        End If

        If entKnots.Focused Then
            entKph.Text = Math.Round(Val(entKnots.Text) / 0.539956803, 1)
            entMS.Text = Math.Round(Val(entKnots.Text) * 0.514444444, 1)
            entFPM.Text = Math.Round(Val(entKnots.Text) * 101.268591, 1)
            entKnots.Focus()
        End If

        If entMS.Focused Then
            entKph.Text = Math.Round(Val(entMS.Text) * 3.6, 1)
            entKnots.Text = Math.Round(Val(entMS.Text) / 0.514444444, 1)
            entFPM.Text = Math.Round(Val(entMS.Text) * 196.850393701, 1)
            entMS.Focus()
        End If

        If windms.Focused Then
            windkts.Text = Math.Round(Val(windms.Text) / 0.514444444, 1)
            windms.Focus()
        End If

        If windkts.Focused Then
            windms.Text = Math.Round(Val(windkts.Text) * 0.514444444, 1)
            windkts.Focus()
        End If


        ' For example, 1000 ft/min gives 18.3 kph, 9.9 kts and 5.1 m/s.
        If entFPM.Focused Then
            entKph.Text = Math.Round(Val(entFPM.Text) * 0.018288, 1)
            entKnots.Text = Math.Round(Val(entFPM.Text) * 0.00987473002, 1)
            entMS.Text = Math.Round(Val(entFPM.Text) / 196.850393701, 1)
            entFPM.Focus()
        End If

        ' 2.20462 lb per kg; for example 100 kg gives 220.5 lb.
        If entkg.Focused Then
            entlbs.Text = Math.Round(Val(entkg.Text) * 2.20462, 1)
            entkg.Focus()
        End If
        If entlbs.Focused Then
            entkg.Text = Math.Round(Val(entlbs.Text) / 2.20462, 1)
            entlbs.Focus()
        End If


        ' These two boxes round to whole units; for example 300 m gives 984 ft.
        If cdm.Focused = True Then
            cdft.Text = Math.Round(Val(cdm.Text) * 3.2808399, 0)
            cdm.Focus()
        End If

        If cdft.Focused Then
            cdm.Text = Math.Round(Val(cdft.Text) / 3.2808399, 0)
            cdft.Focus()
        End If

        If hpaEnt.Focused = True Then
            If elev.Text = "" Then
                GoTo EndHereHPAINHG
            End If
            ' For example, 1013.25 hPa gives 760.00 mm and 29.92 in.
            mmEnt.Text = Math.Round(Val(hpaEnt.Text) * 0.750061682704, 2)
            inEnt.Text = Math.Round(Val(hpaEnt.Text) * 0.02953, 2)
            qfehpa.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) / 0.02953, 2)
            qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) * 25.4, 2)
            qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000), 2)
            ' This must follow the qfein line above, because the correction reads the QFE just
            ' written.
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            hpaEnt.Focus()
        End If
EndHereHPAINHG:
        If inEnt.Focused Then
            ' For example, 29.92 in gives 1013.21 hPa and 759.97 mm; the QFE lines that follow
            ' then read the hPa value written here.
            hpaEnt.Text = Math.Round(Val(inEnt.Text) / 0.02953, 2)
            mmEnt.Text = Math.Round(Val(inEnt.Text) * 25.4, 2)
            qfehpa.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) / 0.02953, 2)
            qfemm.Text = Math.Round(((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000)) * 25.4, 2)
            qfein.Text = Math.Round((Val(hpaEnt.Text) * 0.02953) - (Val(elev.Text) / 1000), 2)
            kvfeet.Text = Math.Round(Val(tlfeet.Text) - ((29.92 - qfein.Text) * 1000), 1)
            kvmeters.Text = Math.Round(kvfeet.Text / 3.2808399, 1)
            inEnt.Focus()
        End If

        ' The radius works from speedkph converted to m/s, while the turn time further down uses
        ' speedkts, and the first blocks keep those two boxes in step.
        Dim speedh As Double = Val(speedkph.Text) * 1000 / 3600
        Dim bankradian As Double = bankangle.Value * 0.017453292519943295
        Dim trad As Double = turnangle.Value * 0.017453292519943295

        Dim bang As Double
        bang = Math.Tan(bankradian)

        ' Radius is v squared over g times tan(bank), in km and rounded to 0.1 before any later
        ' use. For example, 360 kph is 100 m/s, and at 30° this gives 10000 / (9.81 × 0.577) ≈
        ' 1766 m, shown as 1.8 km. At 0° bank tan is 0, and Double division then gives Infinity
        ' instead of raising an exception.
        Dim rres As Double = Math.Round(((speedh ^ 2) / (9.81 * bang) / 1000), 1)

        ' The lead-up distance is radius × tan(half the turn angle). A 90° turn gives tan 45° = 1,
        ' so with the 1.8 km radius it shows 1.8 km and 1.0 nm.
        Dim rlur As Double = rres * Math.Tan((trad) / 2)
        resradius.Text = rres & " km, " & Math.Round((rres / 1.852), 1) & " nm"
        reslur.Text = Math.Round(rlur, 1) & " km, " & Math.Round((rlur / 1.852), 1) & " nm"

        Dim TAS As Double
        Dim ACR, ATT As Double
        ' 1.68780986 ft/s per knot puts TAS in ft/s.
        TAS = Val(speedkts.Text) * 1.68780986
        ' This is the time for a full 360° circle from TAS in ft/s (1.68781 per knot), to match g
        ' in ft/s². ATT is that time per degree. For example, 270 kts at 30° gives 0.428 s per
        ' degree, so a 90° turn shows 39 seconds.
        ACR = (2 * Math.PI * TAS) / (32.2 * Math.Tan(bankradian))
        ATT = ACR / 360
        resturntime.Text = Math.Round(((ATT) * (turnangle.Value)), 0) & " seconds"

        ' TrackBar2 counts tenths of m/s; for example a value of 50 shows 5 m/s and 984 feet/min.
        Label60.Text = (TrackBar2.Value / 10) & " m/s, " & Math.Round((TrackBar2.Value * 196.850393701 / 10), 0) & " feet/min"
        Label54.Text = (TrackBar1.Value) & " kph, " & Math.Round((TrackBar1.Value * 0.539956803), 0) & " knots"

        Dim resdiskm As Double
        ' cdm metres divided by (TrackBar2 / 10) m/s gives seconds, and TrackBar1 kph / 3.6 gives
        ' m/s. Their product in metres, divided by 1000, reduces to this formula. For example,
        ' 1000 m at 5 m/s takes 200 s, and at 300 kph that gives 16.7 km.
        resdiskm = (((Val(cdm.Text) / TrackBar2.Value) * ((TrackBar1.Value) * (0.277777778)))) / 100
        resdis.Text = Math.Round(resdiskm, 1) & " km, " & Math.Round(((resdiskm) * 0.539956803), 1) & " nm"
        ' Distance over speed gives hours, and × 100 × 0.6 is × 60 minutes; for example 16.67 km /
        ' 300 kph = 0.0556 h, shown as 3 min.
        restime.Text = Math.Round((((resdiskm) / (TrackBar1.Value)) * 100) * 0.6, 0) & " min"

        ' The load factor is 1 / cos(bank); for example 60° gives 2.0.
        resg.Text = Math.Round(1 / Math.Cos(bankradian), 1)

        Dim crosswindkts, headwindkts, rwyheading, windheading As Double
        Dim WindOrientation As String
        WindOrientation = "Headwind component: "

        windheading = Val(windhdg.Text) * 0.017453292519943295
        rwyheading = Val(rwyhdg.Text) * 0.017453292519943295
        ' The signs are taken from the runway minus wind angle. For example, runway 090 with wind
        ' 120 at 20 kts gives -30°, so crosswind is +10 (from the right) and headwind is -17.3. A
        ' negative result is shown as a headwind.
        crosswindkts = (-Math.Sin(rwyheading - windheading) * Val(windkts.Text))
        headwindkts = (-Math.Cos(rwyheading - windheading) * Val(windkts.Text))

        Dim WindDir As String
        ' A component of exactly zero keeps the default label, "R" or "Headwind component: ".
        WindDir = "R"
        If crosswindkts > 0 Then WindDir = "R"
        If crosswindkts < 0 Then
            crosswindkts = -crosswindkts
            WindDir = "L"
        End If
        If headwindkts > 0 Then
            WindOrientation = "Tailwind component: "
        End If
        If headwindkts < 0 Then
            headwindkts = -headwindkts
            WindOrientation = "Headwind component: "
        End If
        ' Knots are shown in m/s by dividing by 1.94384449 kts per m/s; the signs were removed
        ' above, so both values show as magnitudes.
        crosswind.Text = Math.Round(crosswindkts, 1) & " kts " & Math.Round((crosswindkts / 1.94384449), 1) & " m/s " & WindDir
        headwind.Text = WindOrientation
        headwindd.Text = Math.Round(headwindkts, 1) & " kts " & Math.Round((headwindkts / 1.94384449), 1) & " m/s "


    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        bankang.Text = bankangle.Value
    End Sub


    Private Sub TrackBar2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar2.ValueChanged
        turnang.Text = turnangle.Value
    End Sub

    ''' <summary>
    ''' Copies the bank angle value into its display label.
    ''' </summary>
    Private Sub bankangle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bankangle.ValueChanged
        bankang.Text = bankangle.Value
    End Sub

    ''' <summary>
    ''' This and each matching handler below put "0" into an emptied box. The second TextChanged
    ''' that this raises finds text already there and changes nothing, so Val and the Tick
    ''' arithmetic never see a blank box.
    ''' </summary>
    Private Sub speedkph_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles speedkph.TextChanged
        If speedkph.Text = "" Then speedkph.Text = "0"
    End Sub

    Private Sub speedkts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles speedkts.TextChanged
        If speedkts.Text = "" Then speedkts.Text = "0"
    End Sub

    Private Sub turnang_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles turnang.ParentChanged

    End Sub

    Private Sub turnangle_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles turnangle.ValueChanged
        ' Copies the turn angle value into its display label.
        turnang.Text = turnangle.Value
    End Sub

    Private Sub entMeters_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entMeters.TextChanged
        If entMeters.Text = "" Then entMeters.Text = "0"
    End Sub

    Private Sub entKM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entKM.TextChanged
        If entKM.Text = "" Then entKM.Text = "0"
    End Sub

    Private Sub entNM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entNM.TextChanged
        If entNM.Text = "" Then entNM.Text = "0"
    End Sub

    Private Sub entFeet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entFeet.TextChanged
        If entFeet.Text = "" Then entFeet.Text = "0"
    End Sub
    Private Sub entKph_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entKph.TextChanged
        If entKph.Text = "" Then entKph.Text = "0"
    End Sub
    Private Sub entKnots_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entKnots.TextChanged
        If entKnots.Text = "" Then entKnots.Text = "0"
    End Sub
    Private Sub entMS_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entMS.TextChanged
        If entMS.Text = "" Then entMS.Text = "0"
    End Sub
    Private Sub entFPM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entFPM.TextChanged
        If entFPM.Text = "" Then entFPM.Text = "0"
    End Sub
    Private Sub entkg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entkg.TextChanged
        If entkg.Text = "" Then entkg.Text = "0"
    End Sub
    Private Sub entlbs_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles entlbs.TextChanged
        If entlbs.Text = "" Then entlbs.Text = "0"
    End Sub
    Private Sub rwyhdg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rwyhdg.TextChanged
        If rwyhdg.Text = "" Then rwyhdg.Text = "0"
    End Sub
    Private Sub windhdg_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles windhdg.TextChanged
        If windhdg.Text = "" Then windhdg.Text = "0"
    End Sub
    Private Sub windkts_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles windkts.TextChanged
        If windkts.Text = "" Then windkts.Text = "0"
    End Sub
    Private Sub windms_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles windms.TextChanged
        If windms.Text = "" Then windms.Text = "0"
    End Sub
    Private Sub hpaEnt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles hpaEnt.TextChanged
        If hpaEnt.Text = "" Then hpaEnt.Text = "0"
    End Sub
    Private Sub mmEnt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mmEnt.TextChanged
        If mmEnt.Text = "" Then mmEnt.Text = "0"
    End Sub
    Private Sub inEnt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles inEnt.TextChanged
        If inEnt.Text = "" Then inEnt.Text = "0"
    End Sub
    Private Sub elevm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles elevm.TextChanged
        If elevm.Text = "" Then elevm.Text = "0"
    End Sub
    Private Sub tlfeet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlfeet.TextChanged
        If tlfeet.Text = "" Then tlfeet.Text = "0"
    End Sub
    Private Sub kvfeet_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kvfeet.TextChanged
        If kvfeet.Text = "" Then kvfeet.Text = "0"
    End Sub
    Private Sub tlmeters_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles tlmeters.TextChanged
        If tlmeters.Text = "" Then tlmeters.Text = "0"
    End Sub

    Private Sub kvmeters_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles kvmeters.TextChanged
        If kvmeters.Text = "" Then kvmeters.Text = "0"
    End Sub

    Private Sub cdm_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cdm.TextChanged
        If cdm.Text = "" Then cdm.Text = "0"
    End Sub

    Private Sub cdft_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cdft.TextChanged
        If cdft.Text = "" Then cdft.Text = "0"
    End Sub
End Class
