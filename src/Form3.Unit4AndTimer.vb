' Computes the air state leaving the fourth treatment unit from the third unit's outlet, shows it
' on labels, and on a timer animates condensate icons and draws arrows on the drawing panels.
' berekening_unit_4 reads obj_unit3 and writes obj_unit4 and obj_varunit4, so unit 3 must be
' computed before it runs. Its condens result, together with those of units 1 to 3, is read by
' Timer1_Tick, which cycles flag_condens through 1 to 4 to pick icon frames and to decide when to
' draw arrows. Arrows drawn through CreateGraphics are not kept by the control across repaints, so
' the tick draws them again each time.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each case sets the known quantities, zeroes rel_vocht and ntb, and then calls berekening.
    ''' The code after each call reads rel_vocht from that call as the result, most of all in the
    ''' saturation checks.
    ''' </summary>
    Sub berekening_unit_4()

        ' Reset on every run, so verwarmen, leeg and unsaturated results show 0 rather than a
        ' value left from the last run.
        obj_unit4.condens = 0
        ' Unit 4 starts at unit 3's pressure, and only the ventilator case changes it below. A
        ' status that matches no case keeps its old values except condens and luchtdruk.
        obj_unit4.luchtdruk = obj_unit3.luchtdruk


        Select Case obj_unit4.status
            Case "koelen", "verwarmen"
                'nieuwe rv en a.v berekenen
                obj_unit4.abs_vocht = obj_unit3.abs_vocht
                ' koelen and verwarmen use the same sum, so the sign of waarde sets the direction:
                ' 20 °C with waarde -5 gives 15 °C at unchanged absolute humidity.
                obj_unit4.temp = obj_unit3.temp + obj_unit4.waarde
                obj_unit4.ntb = 0
                obj_unit4.rel_vocht = 0
                obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                'check verzadiging
                If obj_unit4.rel_vocht >= 1 Then
                    ' If the result is at or above saturation (1 = 100 %), the state is
                    ' recalculated at the same temperature with rel_vocht pinned to 1 and
                    ' abs_vocht cleared. The saturated humidity that the call returns is lower
                    ' than the incoming value, and the condensate block below reports the
                    ' difference.
                    obj_unit4.abs_vocht = 0
                    obj_unit4.rel_vocht = 1
                    obj_unit4.ntb = 0
                    obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                End If


            Case "bev_stoom"
                'nieuwe rv en a.v berekenen
                obj_unit4.temp = obj_unit3.temp
                ' Steam adds waarde in g/kg at unchanged temperature, for example 8 + 2 = 10 g/kg.
                ' The result is then checked for saturation in the same way as for koelen.
                obj_unit4.abs_vocht = obj_unit3.abs_vocht + obj_unit4.waarde
                obj_unit4.ntb = 0
                obj_unit4.rel_vocht = 0
                obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                'check verzadiging
                If obj_unit4.rel_vocht >= 1 Then


                    obj_unit4.abs_vocht = 0
                    obj_unit4.rel_vocht = 1
                    obj_unit4.ntb = 0
                    obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                End If


            Case "bev_water"


                'Berekeng aanvoerlucht eerst berekenen---------------------
                'Dauwpunt bepaling aanvoerlucht
                With obj_unit3
                    ' Unit 3 is recalculated from its own temperature and humidity, which
                    ' overwrites its rel_vocht and ntb. The dew point stored next is taken from dp
                    ' right after this call.
                    .rel_vocht = 0
                    .ntb = 0
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                ' The dew point is kept in dauwpunt_aanvoerlucht and later used as the lowest
                ' temperature unit 4 may reach.
                obj_unit3.dauwpunt = dp
                dauwpunt_aanvoerlucht = dp
                'Oude unit 4 temp is aanvoerlucht temp
                obj_unit4.temp = obj_unit3.temp
                ' Water spray first adds waarde to unit 3's humidity at unit 3's temperature. The
                ' temperature is corrected below.
                obj_unit4.abs_vocht = obj_unit3.abs_vocht + obj_unit4.waarde
                obj_unit4.ntb = 0
                obj_unit4.rel_vocht = 0
                obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                'check verzadiging
                If obj_unit4.temp > 0 Then
                    ' This runs only when the temperature is above 0, water is added and unit 3 is
                    ' unsaturated. The new temperature keeps unit 3's enthalpie with the raised
                    ' humidity, solving h = 1.006·t + x/1000·(2500.6 + 1.864·t) for t. Example: h
                    ' 40 and x 8 give (40 − 20.00)/(1.006 + 0.0149) ≈ 19.6 °C.
                    If obj_unit4.waarde > 0 And obj_unit3.rel_vocht < 1 Then
                        'Nieuwe temp aanvoerlucht in unit 4 berekenen
                        unit_4_nieuw_temp = (obj_unit3.enthalpie - obj_unit4.abs_vocht / 1000 * 2500.6) / (1.006 + obj_unit4.abs_vocht / 1000 * 1.864)
                        ' A solution at or below 0 is clamped to 0 °C before the state is
                        ' recalculated.
                        If unit_4_nieuw_temp > 0 Then
                            obj_unit4.temp = unit_4_nieuw_temp
                        Else
                            obj_unit4.temp = 0
                        End If

                        obj_unit4.ntb = 0
                        obj_unit4.rel_vocht = 0
                        obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                    Else
                        ' Without added water, or with saturated incoming air, the temperature
                        ' stays at unit 3's value and the first calculation stands.
                        obj_unit4.temp = obj_unit3.temp
                    End If
                End If


                ' The same saturation clamp as in the other cases, applied after the temperature
                ' correction.
                If obj_unit4.rel_vocht >= 1 Then
                    obj_unit4.abs_vocht = 0
                    obj_unit4.rel_vocht = 1
                    obj_unit4.ntb = 0
                    obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                End If

                With obj_unit4
                    ' The air is not allowed below the incoming dew point. With a dew point of 12
                    ' and a result of 10.5 °C, the temperature becomes 12 °C and the state is
                    ' recalculated as saturated.
                    If .temp < dauwpunt_aanvoerlucht Then
                        .temp = dauwpunt_aanvoerlucht
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            Case "ventilator"
                obj_unit4.temp = obj_unit3.temp
                obj_unit4.abs_vocht = obj_unit3.abs_vocht
                ' The fan changes only pressure: 1013 mBar with waarde 5 gives 1018 mBar, with
                ' temperature and absolute humidity carried from unit 3.
                obj_unit4.luchtdruk = obj_unit3.luchtdruk + obj_unit4.waarde
                obj_unit4.ntb = 0
                obj_unit4.rel_vocht = 0
                obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                'check verzadiging
                If obj_unit4.rel_vocht >= 1 Then
                    obj_unit4.abs_vocht = 0
                    obj_unit4.rel_vocht = 1
                    obj_unit4.ntb = 0
                    obj_unit4.berekening(obj_unit4.luchtdruk, obj_unit4.temp, obj_unit4.rel_vocht, obj_unit4.abs_vocht, obj_unit4.ntb, obj_unit4.enthalpie)
                End If

            ' Pass-through copies unit 3's values directly and makes no berekening call, so ntb is
            ' left as it was.
            Case "leeg"
                obj_unit4.temp = obj_unit3.temp
                obj_unit4.rel_vocht = obj_unit3.rel_vocht
                obj_unit4.abs_vocht = obj_unit3.abs_vocht
                obj_unit4.enthalpie = obj_unit3.enthalpie
                obj_unit4.luchtdruk = obj_unit3.luchtdruk
        End Select

        'Condensvorming berekeningen

        If obj_unit4.rel_vocht >= 1 Then
            ' Condensate is computed only for saturated results. For humidifiers it is incoming
            ' plus added minus remaining (8 + 4 − 10.5 = 1.5 g/kg). For koelen and ventilator it
            ' is incoming minus remaining. verwarmen and leeg keep 0.
            Select Case obj_unit4.status
                Case "bev_stoom", "bev_water"
                    obj_unit4.condens = obj_unit3.abs_vocht + obj_unit4.waarde - obj_unit4.abs_vocht
                Case "koelen", "ventilator"
                    obj_unit4.condens = obj_unit3.abs_vocht - obj_unit4.abs_vocht
            End Select

        End If


        'invullen objecten
        obj_varunit4.temp = obj_unit4.temp
        ' obj_varunit4 receives temperature, humidity and pressure. Its condens is set further
        ' down as a mass flow, and enthalpie is not copied.
        obj_varunit4.abs_vocht = obj_unit4.abs_vocht
        obj_varunit4.luchtdruk = obj_unit4.luchtdruk
        obj_varunit4.rel_vocht = obj_unit4.rel_vocht

        'data labels vullen
        Lbl_UNIT4_TEmp.Text = Math.Round(obj_unit4.temp, 2) & " 'C"
        ' rel_vocht is held as a fraction, so 0.456 is shown as 45.6 %RV.
        Lbl_UNIT4_rv.Text = Math.Round(obj_unit4.rel_vocht * 100, 2) & " %RV"
        Lbl_UNIT4_abs.Text = Math.Round(obj_unit4.abs_vocht, 2) & " g/kg"
        Lbl_UNIT4_ekj.Text = Math.Round(obj_unit4.enthalpie, 2) & " kJ"
        Lbl_UNIT4_ld.Text = obj_unit4.luchtdruk & " mBar"
        Lbl_UNIT4_Con.Text = Math.Round(obj_unit4.condens, 2) & " g/kg"

        ' The g/kg figure is scaled by b_massa_h/1000. With b_massa_h 5000 and condens 1.5, this
        ' gives 5 × 1.5 = 7.5, shown in kg/h.
        obj_varunit4.condens = (b_massa_h / 1000) * obj_unit4.condens
        Lbl_vUNIT4_Con.Text = Math.Round(obj_varunit4.condens, 2) & " kg/h"

    End Sub
    ''' <summary>
    ''' Shows the outdoor state on two sets of labels. Temperature, pressure and height are shown
    ''' unrounded, and rel_vocht is scaled from a fraction to a percentage.
    ''' </summary>
    Sub tekst_bunit()

        lbl_bUNIT_TEMP.Text = obj_buiten.temp & " 'C"
        lbl_bUNIT_rv.Text = Math.Round(obj_buiten.rel_vocht * 100, 2) & " %RV"
        lbl_bUNIT_abs.Text = Math.Round(obj_buiten.abs_vocht, 2) & " g/kg"
        lbl_buNIT_ekj.Text = Math.Round(obj_buiten.enthalpie, 2) & " kJ"
        lbl_bUNIT_ld.Text = obj_buiten.luchtdruk & " mBar"
        lbl_bUNIT_hoogte.Text = obj_buiten.hoogte & " Meter"
        lbl_b_temp_2.Text = obj_buiten.temp & " 'C"
        lbl_b_vocht_2.Text = Math.Round(obj_buiten.rel_vocht * 100, 2) & " %RV"


    End Sub

    ''' <summary>
    ''' On each tick, flag_condens steps to the next frame. Frames 1 to 3 choose the condensate icon
    ''' image, and frame 4 draws the long arrows.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        flag_condens += 1

        ' The counter wraps from 5 back to 1, so it runs 1, 2, 3, 4, 1, and so on.
        If flag_condens > 4 Then
            flag_condens = 1
        End If

        'condens checks
        'unit 1-------------------------------


        If obj_unit1.condens > 0 Then
            ' Icons and labels are shown on both views together whenever the unit's condens is
            ' above 0.
            unit1_condens.Visible = True
            vunit1_condens.Visible = True
            Lbl_UNIT1_Con.Visible = True
            Lbl_vUNIT1_Con.Visible = True

            ' Frame 4 matches no case, so the icon keeps condens_c for that tick.
            Select Case flag_condens
                Case 1
                    unit1_condens.Image = condens_a.Image
                    vunit1_condens.Image = condens_a.Image
                Case 2
                    unit1_condens.Image = condens_b.Image
                    vunit1_condens.Image = condens_b.Image
                Case 3
                    unit1_condens.Image = condens_c.Image
                    vunit1_condens.Image = condens_c.Image
            End Select

            ' The arrow starts 2 px below the icon and runs horizontally to the right edge of
            ' fra_unit4. The same right edge is used for the vunits view.
            x1 = unit1_condens.Left
            y1 = unit1_condens.Top + unit1_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(units, 5, x1, y1, x2, y2)

            x1 = vunit1_condens.Left
            y1 = vunit1_condens.Top + vunit1_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(vunits, 5, x1, y1, x2, y2)
        Else
            unit1_condens.Visible = False
            vunit1_condens.Visible = False
            Lbl_UNIT1_Con.Visible = False
            Lbl_vUNIT1_Con.Visible = False

            ' When unit 1 has no condensate, teken_pijl_wis is called over the same coordinates
            ' that the blue arrow uses.
            x1 = unit1_condens.Left
            y1 = unit1_condens.Top + unit1_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_wis(units, 5, x1, y1, x2, y2)

            x1 = vunit1_condens.Left
            y1 = vunit1_condens.Top + vunit1_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_wis(vunits, 5, x1, y1, x2, y2)
        End If

        'unit 2-------------------------------


        If obj_unit2.condens > 0 Then
            ' Units 2 to 4 repeat unit 1's show-and-animate pattern with their own icons and
            ' labels.
            unit2_condens.Visible = True
            vunit2_condens.Visible = True
            Lbl_UNIT2_Con.Visible = True
            Lbl_vUNIT2_Con.Visible = True

            Select Case flag_condens
                Case 1
                    unit2_condens.Image = condens_a.Image
                    vunit2_condens.Image = condens_a.Image
                Case 2
                    unit2_condens.Image = condens_b.Image
                    vunit2_condens.Image = condens_b.Image
                Case 3
                    unit2_condens.Image = condens_c.Image
                    vunit2_condens.Image = condens_c.Image
            End Select

            x1 = unit2_condens.Left
            y1 = unit2_condens.Top + unit2_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(units, 5, x1, y1, x2, y2)

            x1 = vunit2_condens.Left
            y1 = vunit2_condens.Top + vunit2_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(vunits, 5, x1, y1, x2, y2)
        Else
            unit2_condens.Visible = False
            vunit2_condens.Visible = False
            Lbl_UNIT2_Con.Visible = False
            Lbl_vUNIT2_Con.Visible = False

        End If

        'unit 3-------------------------------


        If obj_unit3.condens > 0 Then
            unit3_condens.Visible = True
            vunit3_condens.Visible = True
            Lbl_UNIT3_Con.Visible = True
            Lbl_vUNIT3_Con.Visible = True

            Select Case flag_condens
                Case 1
                    unit3_condens.Image = condens_a.Image
                    vunit3_condens.Image = condens_a.Image
                Case 2
                    unit3_condens.Image = condens_b.Image
                    vunit3_condens.Image = condens_b.Image
                Case 3
                    unit3_condens.Image = condens_c.Image
                    vunit3_condens.Image = condens_c.Image
            End Select

            x1 = unit3_condens.Left
            y1 = unit3_condens.Top + unit3_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(units, 5, x1, y1, x2, y2)

            x1 = vunit3_condens.Left
            y1 = vunit3_condens.Top + vunit3_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(vunits, 5, x1, y1, x2, y2)
        Else
            unit3_condens.Visible = False
            vunit3_condens.Visible = False
            Lbl_UNIT3_Con.Visible = False
            Lbl_vUNIT3_Con.Visible = False

        End If

        'unit 4-------------------------------


        If obj_unit4.condens > 0 Then
            unit4_condens.Visible = True
            vunit4_condens.Visible = True
            Lbl_UNIT4_Con.Visible = True
            Lbl_vUNIT4_Con.Visible = True

            Select Case flag_condens
                Case 1
                    unit4_condens.Image = condens_a.Image
                    vunit4_condens.Image = condens_a.Image
                Case 2
                    unit4_condens.Image = condens_b.Image
                    vunit4_condens.Image = condens_b.Image
                Case 3
                    unit4_condens.Image = condens_c.Image
                    vunit4_condens.Image = condens_c.Image
            End Select

            x1 = unit4_condens.Left
            y1 = unit4_condens.Top + unit4_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(units, 5, x1, y1, x2, y2)

            x1 = vunit4_condens.Left
            y1 = vunit4_condens.Top + vunit4_condens.Height + 2
            x2 = fra_unit4.Left + fra_unit4.Width
            y2 = y1
            teken_pijl_blauw(vunits, 5, x1, y1, x2, y2)
        Else
            unit4_condens.Visible = False
            vunit4_condens.Visible = False
            Lbl_UNIT4_Con.Visible = False
            Lbl_vUNIT4_Con.Visible = False

        End If

        'totale condens buitencylay
        units_condens = obj_unit1.condens + obj_unit2.condens + obj_unit3.condens + obj_unit4.condens
        ' The units total adds g/kg values, and the vunits total adds the kg/h flows set for each
        ' unit.
        vunits_condens = obj_varunit1.condens + obj_varunit2.condens + obj_varunit3.condens + obj_varunit4.condens

        ' The visibility of both total labels follows units_condens, and only the g/kg total's
        ' text is updated here.
        If units_condens > 0 Then
            Lbl_UNITs_Con.Visible = True
            Lbl_UNITs_Con.Text = Math.Round(units_condens, 2) & " g/kg"
            Lbl_vUNITs_Con.Visible = True
        Else

            Lbl_UNITs_Con.Visible = False
            Lbl_vUNITs_Con.Visible = False

        End If

        ' On frame 4 only, a longer arrow is drawn 25 px past each frame's right edge. This gives
        ' the arrow a periodic redraw alongside the icon animation.
        If flag_condens = 4 Then
            x1 = buitenunit.Left
            x2 = fra_unit4.Left + fra_unit4.Width + 25
            ' The arrow runs at the vertical midpoint of the outdoor unit: Top 100 and Height 40
            ' give y 120.
            yh = buitenunit.Top + 0.5 * buitenunit.Height
            teken_pijl_blauw(units, 5, x1, yh, x2, yh)

            x1 = varunit.Left
            x2 = fra_varunit4.Left + fra_varunit4.Width + 25
            yh = varunit1.Top + 0.5 * varunit1.Height
            teken_pijl_blauw(vunits, 5, x1, yh, x2, yh)

        End If

        'situatieschets pijlen bijwerken-------------------------------


        'unit 1
        Select Case obj_unit1.status
            ' Each panel gets two vertical arrows in its own coordinates. Because the head is at
            ' the end point, 50→35 points up and 35→50 points down. koelen draws blue up and red
            ' down, verwarmen swaps the colours, bev_stoom draws cyan up and up, and bev_water
            ' draws blue up and up. ventilator and leeg draw nothing.
            Case "koelen"
                teken_pijl_blauw(varunit1, 5, 20, 50, 20, 35)
                teken_pijl_rood(varunit1, 5, 35, 35, 35, 50)
            Case "verwarmen"
                teken_pijl_rood(varunit1, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit1, 5, 35, 35, 35, 50)

            Case "bev_stoom"
                teken_pijl_cyan(varunit1, 5, 20, 50, 20, 35)
                teken_pijl_cyan(varunit1, 5, 35, 50, 35, 35)
            Case "bev_water"
                teken_pijl_blauw(varunit1, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit1, 5, 35, 50, 35, 35)

        End Select

        'unit 2
        Select Case obj_unit2.status
            Case "koelen"
                teken_pijl_blauw(varunit2, 5, 20, 50, 20, 35)
                teken_pijl_rood(varunit2, 5, 35, 35, 35, 50)
            Case "verwarmen"
                teken_pijl_rood(varunit2, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit2, 5, 35, 35, 35, 50)

            Case "bev_stoom"
                teken_pijl_cyan(varunit2, 5, 20, 50, 20, 35)
                teken_pijl_cyan(varunit2, 5, 35, 50, 35, 35)
            Case "bev_water"
                teken_pijl_blauw(varunit2, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit2, 5, 35, 50, 35, 35)
        End Select

        'unit 3
        Select Case obj_unit3.status
            Case "koelen"
                teken_pijl_blauw(varunit3, 5, 20, 50, 20, 35)
                teken_pijl_rood(varunit3, 5, 35, 35, 35, 50)
            Case "verwarmen"
                teken_pijl_rood(varunit3, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit3, 5, 35, 35, 35, 50)

            Case "bev_stoom"
                teken_pijl_cyan(varunit3, 5, 20, 50, 20, 35)
                teken_pijl_cyan(varunit3, 5, 35, 50, 35, 35)
            Case "bev_water"
                teken_pijl_blauw(varunit3, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit3, 5, 35, 50, 35, 35)
        End Select

        'unit 4
        Select Case obj_unit4.status
            Case "koelen"
                teken_pijl_blauw(varunit4, 5, 20, 50, 20, 35)
                teken_pijl_rood(varunit4, 5, 35, 35, 35, 50)
            Case "verwarmen"
                teken_pijl_rood(varunit4, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit4, 5, 35, 35, 35, 50)
            Case "bev_stoom"
                teken_pijl_cyan(varunit4, 5, 20, 50, 20, 35)
                teken_pijl_cyan(varunit4, 5, 35, 50, 35, 35)
            Case "bev_water"
                teken_pijl_blauw(varunit4, 5, 20, 50, 20, 35)
                teken_pijl_blauw(varunit4, 5, 35, 50, 35, 35)
        End Select


    End Sub

    Sub teken_pijl_blauw(ByVal teken_frame, ByVal breedte, ByVal x1, ByVal y1, ByVal x2, ByVal y2)

        Dim myGraphic As Graphics

        Dim pn As New Pen(Color.Blue, 5)
        ' ArrowAnchor on the end cap puts the head at the second point, which is how callers set
        ' the direction.
        pn.EndCap = Drawing2D.LineCap.ArrowAnchor
        myGraphic = teken_frame.CreateGraphics()

        myGraphic.DrawLine(pn, x1, y1, x2, y2)
        ' A new Graphics and Pen are made on every call, so both are disposed before returning.
        myGraphic.Dispose()
        pn.Dispose()

    End Sub

End Class
