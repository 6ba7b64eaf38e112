Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Rebuilds the whole diagram for the recovery setup picked in Cbo_wtw_k. Because it handles
    ''' SelectedIndexChanged, it also runs when code assigns Cbo_wtw_k.SelectedIndex, not only when
    ''' the user picks an item. Each case follows the same order. It shows the controls the setup
    ''' needs, sets the scroll bars together with the fields read from them, and updates the outdoor
    ''' and unit values where the setup calls berekening. It then calls one layout method last,
    ''' which positions the controls just shown.
    ''' </summary>
    Private Sub Cbo_wtw_k_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cbo_wtw_k.SelectedIndexChanged

        ' The cases below mostly switch controls on and only a few off. Any control not touched in
        ' a case keeps the state it has after these two calls.
        wis_frame()
        wis_objecten()

        ' Shows the current v_terug; it is not recalculated here. 7.456 becomes "7.46 g/kg".
        lbl_v_terug.Text = Math.Round(v_terug, 2) & " g/kg"
        ' Keeps the button 20 pixels in from the right and bottom edges of munits, for whatever
        ' size munits has now.
        Btn_print_screen.Left = munits.Width - Btn_print_screen.Width - 20
        Btn_print_screen.Top = munits.Height - Btn_print_screen.Height - 20

        ' Indexes 0 to 8 must match the item order of Cbo_wtw_k. With no selection (-1) no case
        ' matches, and only the lines above run.
        Select Case Cbo_wtw_k.SelectedIndex

            ' Setup 0 uses the wheel layout with a pump image on pbx_k_wtw, 40% heat recovery and
            ' the tw_H2O bar hidden at 0. It is the only setup whose coil images depend on the
            ' current unit temperatures.
            Case 0 'w.warmte

                ' Set before teken_model_wtw runs, because that layout centres kleppen_1,
                ' GroupBox3 and fra_unit1a on mbuitenunit's height. With 260 and a frame 60 high,
                ' the frame's Top becomes 130 - 30 = 100.
                mbuitenunit.Height = 260

                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2b.Visible = True
                Lbl_UNIT2b_ld.Visible = True
                pbx_munit2.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True

                munit4.Visible = True
                fra_unit4.Visible = True

                munit5.Visible = True
                fra_unit5.Visible = True
                '''''''''''''''''''
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                GroupBox5.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                fra_unit7b.Visible = True
                pbx_munit7.Visible = True
                fra_wtw_a.Visible = True
                munit6a.Visible = True
                ' kleppen_2 is later placed 15 px right of fra_unit8's right edge, so this width
                ' moves kleppen_2 as well. For example, a width of 80 with fra_unit8 at Left 4
                ' puts kleppen_2 at 4 + 80 + 15 = 99.
                fra_unit8.Width = mbuitenunit.Width

                ' Equal temperatures count as the heating case. When obj_munit2b is colder than
                ' obj_munit6a, the two images swap.
                If obj_munit2b.temp >= obj_munit6a.temp Then
                    ' Each branch sets both pictures, so pbx_munit2 and pbx_munit7 always show
                    ' opposite images. For example, obj_munit2b at 18 and obj_munit6a at 21 takes
                    ' the Else branch, with cooling on 2 and heating on 7.
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                Else
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                End If

                ' Setups 0, 2 and 4 share teken_model_wtw, and the image put on pbx_k_wtw differs
                ' per setup: a pump here, a wheel in setup 2 and warmtepomp_2 in setup 4.
                pbx_k_wtw.Image = mpomp.Image
                ' The bar is hidden and set to 0 so tw_v_rend adds nothing in this setup.
                ' tw_v_rend is read back from the bar, so the two stay equal.
                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True
                End With
                ' Maximum is set before Value because Value may not exceed Maximum. 40 is the
                ' starting efficiency for this setup.
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    ' Only Maximum is set, so 40 must also be at or above the bar's current
                    ' Minimum, or the assignment throws.
                    .Value = 40
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                ' Runs last in this case because it positions controls from their current sizes,
                ' including the height set at the top of the case.
                teken_model_wtw()

            ' Setup 1 uses the crossflow layout at 50% recovery. fra_wtw_T and fra_wtw_a are not
            ' switched on here, because teken_model_kruisstroom hides both and keeps them only as
            ' position anchors.
            Case 1       'Kruisstroom

                mbuitenunit.Height = 260

                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                Lbl_UNIT2b_ld.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                munit6a.Visible = True
                ' Setup 0 leaves fra_qm_toev and fra_room as the reset calls left them, while this
                ' setup switches both on.
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                '''''''''''''''''''
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                GroupBox5.Visible = True

                fra_unit7b.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True

                fra_unit8.Width = mbuitenunit.Width

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True
                End With
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    ' Starts at 50%, so the label below reads "wtw: 50%".
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                ' teken_model_kruisstroom places fra_unit2b from munit3's previous Left and leaves
                ' kleppen_1, GroupBox3 and GroupBox5 where they are. The resulting diagram
                ' therefore depends on which setup's layout ran before this one.
                teken_model_kruisstroom()

            ' Setup 2 reuses the wheel layout with a wheel image, 80% recovery and the tw_H2O bar
            ' visible at 50%. It also shows lbl_v_terug and the 7a connection picture and label,
            ' which setup 0 does not touch.
            Case 2 'exergy supply air

                mbuitenunit.Height = 260

                Lbl_tw_v_rend.Visible = True 'tw_H2O
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2b.Visible = True
                Lbl_UNIT2b_ld.Visible = True

                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                '''''''''''''''
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True

                GroupBox5.Visible = True
                fra_unit7b.Visible = True

                fra_wtw_a.Visible = True

                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                fra_unit8.Width = mbuitenunit.Width

                ' Its text was set at the top of the handler from v_terug, and teken_model_wtw
                ' places it at pbx_k_wtw's right edge, halfway down.
                lbl_v_terug.Visible = True

                ' These images are fixed here whatever the unit temperatures are, unlike setup 0.
                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image
                pbx_k_wtw.Image = mwarmtewiel.Image
                pbx_munit2.Visible = True
                pbx_munit7.Visible = True

                ' Among the few controls any case switches off. lbl_evaporator and lbl_condensor
                ' are switched on by setups 4, 6 and 7, and lbl_e_input2 by setups 6, 7 and 8.
                lbl_e_input2.Visible = False
                lbl_evaporator.Visible = False
                lbl_condensor.Visible = False

                Lbl_UNIT7a_Con.Visible = True
                pbx_munit7a_c.Visible = True

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    ' 80 gives the label text "wtw: 80%".
                    .Value = 80
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Visible = True
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                ' Unlike setups 0 and 1, this one keeps the tw_H2O bar visible, starting at 50%,
                ' next to 80% heat recovery.
                With Hsb_tw_v_rendement
                    .Visible = True
                    .Value = 50
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                teken_model_wtw()

            ' Setup 3 uses the heat-pipe layout at 90% recovery with tw_H2O at 50%. It never sets
            ' mbuitenunit.Height, so the height stays at whatever the previous setup left: 260
            ' after setups 0 to 2 and 4 to 7, or 150 after setup 8. teken_model_sellero then
            ' centres pbx_sellero on that height.
            Case 3 'Condens water return

                Lbl_tw_v_rend.Visible = True 'tw_H2O
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                Lbl_UNIT2b_ld.Visible = True

                lbl_v_terug.Visible = True
                Lbl_tw_v_rend.Visible = True
                lbl_wtw_waarde.Visible = True
                ' A fixed width of 68 here, where the other setups copy mbuitenunit.Width.
                fra_unit8.Width = 68

                pbx_sellero.Visible = True

                pbx_sellero.Visible = True

                ' The damper bar is set to 0 before sturing_kleppen runs, so the call works from
                ' the reset position.
                hsb_kleppen.Value = 0
                sturing_kleppen()

                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    ' 90 gives the label text "wtw: 90%".
                    .Value = 90
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With
                With Hsb_tw_v_rendement
                    .Visible = True
                    .Value = 50
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                ' teken_model_sellero positions munit3 and fra_unit7b from fra_unit1a, fra_wtw_T
                ' and GroupBox5 without moving those three, so they stay where the previous layout
                ' put them.
                teken_model_sellero()

                teken_model_sellero()

            ' Setup 4 uses the wheel layout with a heat-pump image. The recovery bar is hidden and
            ' forced to 0, the COP bar shows its current value, and the cooling bar gets a fresh
            ' range of 50 to 300 starting at 5.0.
            Case 4 'warmtepomp

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                '''''''''''''''
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                hsb_kleppen.Visible = True
                lbl_klep_servo.Visible = True
                GroupBox5.Visible = True
                fra_unit7b.Visible = True
                fra_wtw_a.Visible = True
                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                Hsb_wtw_w_cop.Visible = True
                Lbl_UNIT2b_ld.Visible = True
                lbl_wtw_w_cop.Visible = True
                lbl_wtw_w_koelen.Visible = True
                lbl_e_input.Visible = True
                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True
                Hsb_wtw_w_koelen.Visible = True
                fra_unit8.Width = mbuitenunit.Width

                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                lbl_e_input.Visible = True
                lbl_kw_1.Visible = True : lbl_kw_2.Visible = True

                ' Puts the label at the right edge of pbx_k_wtw, halfway down. The half height is
                ' turned into a whole pixel when assigned.
                lbl_e_input.Left = pbx_k_wtw.Left + pbx_k_wtw.Width
                ' Reads pbx_k_wtw before teken_model_wtw re-places it at the end of this case, so
                ' the label follows where pbx_k_wtw stood under the previous layout.
                lbl_e_input.Top = pbx_k_wtw.Top + 0.5 * pbx_k_wtw.Height


                pbx_munit2.Visible = True
                pbx_munit7.Visible = True
                pbx_munit2.Visible = True
                pbx_munit7.Visible = True


                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image

                pbx_k_wtw.Image = warmtepomp_2.Image

                hsb_kleppen.Value = 0
                sturing_kleppen()

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    ' COP is kept in tenths: a bar value of 35 shows as "cop=3.5". The bar
                    ' position itself is not reset.
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                ' The efficiency bar is hidden and forced to 0. The label then reads Value / 10 as
                ' a temperature, which gives "0'C".
                With Hsb_wtw_w
                    .Visible = False
                    ' Only Value is set, so the bar's current Minimum must be 0 or lower for this
                    ' assignment to succeed.
                    .Value = 0
                    ' The field is set to the literal 0 rather than read back from the bar as in
                    ' the other setups; both end up 0.
                    wtw_rendement = 0
                    lbl_wtw_waarde.Text = "" & Hsb_wtw_w.Value / 10 & "'C"
                End With
                With Hsb_wtw_w_koelen
                    ' Minimum is set before Maximum and Value because a scroll bar throws when
                    ' Value falls outside its range. With 50 to 300 the bar covers 5.0 to 30.0 in
                    ' tenths, and 50 is the lowest value allowed.
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With
                ' The cooling bar counts in tenths: 50 gives waarde 5. This has to come before
                ' obj_munit7b.temp is copied from it further down.
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                ' With the starting value of 50, the label reads "Cool: 5".
                lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10

                ' Unlike setups 5 to 8, this setup neither resets the outdoor temperature nor
                ' calls tekst_bunit before laying out.
                teken_model_wtw()

            ' Setup 5 uses its own layout, teken_model_warmtepomp_warmtewisselaar, with the
            ' heat-exchanger image on pbx_k_wtw and pbx_heatpump shown. It sets the outdoor
            ' temperature to 14.0 and copies the cooling setpoint of 5.0 into obj_munit7b. It then
            ' refreshes the outdoor text before laying out.
            Case 5 'heatpump heat exchanger

                mbuitenunit.Height = 260
                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_wtw_T.Visible = True
                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True
                munit5.Visible = True
                fra_unit5.Visible = True
                ' Of all the setups, only this one switches fra_unit8 on explicitly. Elsewhere it
                ' keeps the state the reset calls left.
                fra_unit8.Visible = True

                '''''''''''''''
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True
                hsb_kleppen.Visible = True
                GroupBox5.Visible = True

                fra_unit7b.Visible = True


                fra_unit7a.Visible = True
                fra_wtw_a.Visible = True
                fra_unit6b.Visible = True
                munit6a.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True

                ' Setting SelectedIndex raises SelectedIndexChanged on these combo boxes whenever
                ' the index actually changes. Their handlers therefore run here, before the rest
                ' of this case.
                Cbo_unit3.SelectedIndex = 6 'no humidification
                ' Each of these combo boxes must hold at least seven items, since an index outside
                ' the list makes the SelectedIndex assignment throw ArgumentOutOfRangeException.
                Cbo_unit4.SelectedIndex = 6
                Cbo_unit5.SelectedIndex = 6
                ' teken_model_warmtepomp_warmtewisselaar copies this same width again at its
                ' start, so the two agree.
                fra_unit8.Width = mbuitenunit.Width

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                Pbx_unit2b.Visible = True
                pbx_munit7a_c.Visible = True
                Pbx_unit7b.Visible = True

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                Pbx_unit2b.Image = pbx_min.Image
                Pbx_unit7b.Image = pbx_plus.Image

                Lbl_UNIT7a_Con.Visible = True

                lbl_e_input.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True

                ' Same placement as in the previous setup, but measured from pbx_heatpump.
                lbl_e_input.Left = pbx_heatpump.Left + pbx_heatpump.Width
                ' As with pbx_k_wtw in setup 4, this reads pbx_heatpump before the layout at the
                ' end of this case moves it, so the label follows pbx_heatpump's earlier position.
                lbl_e_input.Top = pbx_heatpump.Top + 0.5 * pbx_heatpump.Height

                ' Setup 3 switches pbx_sellero on, and this is the only setup that switches it off
                ' explicitly.
                pbx_sellero.Visible = False
                pbx_heatpump.Visible = True
                pbx_munit2.Visible = True
                pbx_munit7.Visible = True

                Pbx_unit2b.Visible = True
                Pbx_unit7b.Visible = True

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image

                Pbx_unit2b.Visible = True
                Pbx_unit7b.Visible = True

                ' These later assignments win. Unit 2b ends with the plus image and 7b with the
                ' minus image, the reverse of the lines above.
                Pbx_unit2b.Image = pbx_plus.Image
                Pbx_unit7b.Image = pbx_min.Image

                pbx_k_wtw.Visible = True
                ' Setup 5 puts the heat-exchanger image on pbx_k_wtw, where setups 0, 2 and 4 use
                ' a pump, a wheel and a heat pump.
                pbx_k_wtw.Image = heatexchange.Image

                hsb_kleppen.Value = 0
                sturing_kleppen()

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True
                End With
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Value = 40
                    ' 40 gives "wtw: 40%", the same start as setup 0.
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                With Hsb_wtw_w_koelen
                    ' No range is set here, so 50 has to lie inside whatever Minimum and Maximum
                    ' the bar already holds, or the assignment throws.
                    .Visible = True
                    .Value = 50
                End With
                ' With the bar at 50 this gives waarde 5, and the label below reads "Cool: 5".
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_w_koelen.Visible = True
                lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10

                With obj_buiten
                    ' hsb_mb_t holds tenths of a degree: 14 * 10 = 140 gives 14.0. .temp is taken
                    ' from the bar before berekening, because the call is passed the new .temp.
                    hsb_mb_t.Value = 14 * 10
                    .temp = hsb_mb_t.Value / 10
                    Call .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                With obj_munit7b
                    ' Copies the cooling setpoint just written to obj_wtw_a.waarde, so this must
                    ' stay after that assignment.
                    .temp = obj_wtw_a.waarde
                End With
                ' Called after the outdoor state and the unit temperature are updated, so it sees
                ' the new values.
                Call tekst_bunit()

                ' Called after all visibility, widths and values are set, since the layout
                ' positions controls from their current sizes.
                teken_model_warmtepomp_warmtewisselaar()

            ' Setup 6 shows fewer units than setup 5, because munit4, munit5 and their frames are
            ' not switched on here. The cooling setpoint goes into obj_munit2b, and
            ' teken_model_warmtepomp_warmtewisselaar_hoog_rendement places the controls.
            Case 6 'warmtepomp heat exchanger

                mbuitenunit.Height = 260



                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True
                fra_qm_toev.Visible = True
                fra_unit6b.Visible = True
                fra_unit7a.Visible = True
                fra_unit7b.Visible = True

                '''''''''''''''
                GroupBox5.Visible = True
                hsb_kleppen.Visible = True
                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True

                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True
                lbl_e_input2.Visible = True

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                pbx_heatpump2.Visible = True

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True

                ' Only Cbo_unit3 is set here, so Cbo_unit4 and Cbo_unit5 keep whatever index they
                ' already had.
                Cbo_unit3.SelectedIndex = 6 'no humidification


                With hsb_kleppen
                    .Value = 0
                    ' The With block only scopes .Value. sturing_kleppen is a plain call made
                    ' after the bar is set to 0, in the same order as the other setups.
                    sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True
                End With
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    ' 50 gives the label text "wtw: 50%".
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With


                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    ' Same range and start as setup 4: 50 to 300 in tenths, starting at the lowest
                    ' point, 5.0.
                    .Value = 50
                End With
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_w_koelen.Visible = True
                lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10


                With obj_buiten
                    ' Same outdoor reset as setups 5, 7 and 8. 140 on the bar gives 14.0 degrees
                    ' before berekening runs.
                    hsb_mb_t.Value = 14 * 10
                    .temp = hsb_mb_t.Value / 10
                    Call .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                With obj_munit2b
                    ' Here the setpoint goes into obj_munit2b, not obj_munit7b as in the previous
                    ' setup. It must follow the assignment of obj_wtw_a.waarde.
                    .temp = obj_wtw_a.waarde
                End With
                ' Runs after the outdoor state and obj_munit2b.temp are updated, so it sees the
                ' new values.
                Call tekst_bunit()

                teken_model_warmtepomp_warmtewisselaar_hoog_rendement()

            ' Setup 7 switches off fra_wtw_T, fra_wtw_a, munit5, fra_unit5 and fra_unit6b. It sets
            ' Cbo_unit3 to index 1 and Cbo_unit4 to index 3, and lays out with
            ' teken_model_warmtepomp_warmtewisselaar_adiab_koeling.
            Case 7 'heatpump adiabatic evaporators

                mbuitenunit.Height = 260

                lbl_MBUNIT_ekj.Visible = True
                lbl_qm_buit.Visible = True
                lbl_qm_buit_m3.Visible = True
                lbl_qm_buit_m3_h.Visible = True

                fra_unit8.Width = mbuitenunit.Width
                ' Among the few explicit switch-offs. munit5 and fra_unit5 are switched on in
                ' setups 0 to 5 and 8, and this setup turns them off.
                fra_wtw_T.Visible = False
                fra_wtw_a.Visible = False
                fra_unit5.Visible = False
                munit5.Visible = False
                fra_unit6b.Visible = False

                hsb_kleppen.Visible = True
                kleppen_1.Visible = True
                GroupBox3.Visible = True
                fra_unit1a.Visible = True
                fra_unit2a.Visible = True

                fra_unit2b.Visible = True
                munit3.Visible = True
                fra_unit3.Visible = True

                fra_room.Visible = True
                fra_qm_toev.Visible = True
                munit6a.Visible = True
                munit4.Visible = True
                fra_unit4.Visible = True

                fra_unit7a.Visible = True
                fra_unit7b.Visible = True
                '''''''''''''''
                GroupBox5.Visible = True

                kleppen_2.Visible = True
                kleppen_3.Visible = True
                lbl_klep_servo.Visible = True
                lbl_evaporator.Visible = True
                lbl_condensor.Visible = True
                lbl_e_input2.Visible = True

                Lbl_UNIT2b_kw.Visible = True
                lbl_UNIT7b_kw.Visible = True


                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True
                pbx_heatpump2.Visible = True
                Pbx_unit2b.Visible = True '+
                pbx_munit7a_c.Visible = True
                Pbx_unit7b.Visible = True '-

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True

                ' Nothing later in this setup reassigns these, so unit 2b keeps the minus image
                ' and 7b the plus image. Setup 5 ends the other way round.
                Pbx_unit2b.Image = pbx_min.Image
                Pbx_unit7b.Image = pbx_plus.Image

                ' Like the other SelectedIndex assignments, these run the combo boxes' own
                ' handlers when the index changes.
                Cbo_unit3.SelectedIndex = 1
                ' Cbo_unit5 is not set here and keeps its current index.
                Cbo_unit4.SelectedIndex = 3
                hsb_kleppen.Value = 0
                sturing_kleppen()

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With lbl_wtw_waarde
                    .Visible = True
                End With
                With Hsb_wtw_w
                    .Visible = True
                    .Maximum = 100
                    .Visible = True
                    ' 50 gives the label text "wtw: 50%".
                    .Value = 50
                    wtw_rendement = Hsb_wtw_w.Value
                    lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"
                End With


                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With

                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With
                ' Cooling starts at 5.0, as in setups 4 to 6.
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_w_koelen.Visible = True
                lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10


                With obj_buiten
                    hsb_mb_t.Value = 14 * 10
                    .temp = hsb_mb_t.Value / 10
                    Call .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                With obj_munit2b
                    ' As in setup 6, the setpoint goes into obj_munit2b and must follow the
                    ' assignment of obj_wtw_a.waarde.
                    .temp = obj_wtw_a.waarde
                End With
                Call tekst_bunit()
                teken_model_warmtepomp_warmtewisselaar_adiab_koeling()

            ' Setup 8 shrinks the outdoor unit and shows the two extra recovery frames fra_wtw_1
            ' and fra_wtw_2. It sets room air to 21.0 degrees and 50%, sets unit 5b to 1 g/kg, and
            ' lays out with teken_model_evmelor_dehumidification_before_heat_cold_regain.
            Case 8     'dehumidification before heating/cooling with cooling regeneration

                ' Only this setup sets widths, shrinking mbuitenunit and fra_unit8 to 150 by 80.
                ' The other setups set just the height to 260 and copy mbuitenunit.Width into
                ' fra_unit8.
                mbuitenunit.Height = 150
                mbuitenunit.Width = 80
                fra_unit8.Height = 150
                fra_unit8.Width = 80

                fra_unit2a.Visible = True
                fra_unit2b.Visible = True
                fra_unit3.Visible = True
                fra_unit4.Visible = True
                fra_unit5.Visible = True
                ' Only this setup switches fra_wtw_1 and fra_wtw_2 on. Their titles are filled
                ' from hsb_wtw_1 and hsb_wtw_2 further down.
                fra_wtw_1.Visible = True
                fra_wtw_2.Visible = True
                fra_qm_toev.Visible = True
                fra_room.Visible = True
                munit5.Visible = True
                munit6a.Visible = True
                pbx_heatpump.Visible = True
                Pbx_unit2b.Image = pbx_min.Image
                Pbx_unit2b.Visible = True
                ' pbx_plus is also the picture box whose Image setups 5 and 7 copy into Pbx_unit2b
                ' and Pbx_unit7b, and here it is itself made visible.
                pbx_plus.Visible = True
                Lbl_UNIT2b_kw.Visible = True
                lbl_e_input2.Visible = True
                Lbl_UNIT_kw.Visible = True
                Lbl_UNIT_t1.Visible = True

                Pbx_compressor.Visible = True
                Pbx_condensor.Visible = True
                Pbx_evaporator.Visible = True
                lbl_compres.Visible = True
                lbl_conden.Visible = True
                lbl_evapora.Visible = True

                ' Of the four outdoor labels the other setups switch on, only lbl_MBUNIT_ekj is
                ' switched on here.
                lbl_MBUNIT_ekj.Visible = True

                With hsb_kleppen
                    .Value = 0
                    sturing_kleppen()
                End With

                With Hsb_tw_v_rendement
                    .Visible = False
                    .Value = 0
                    tw_v_rend = Hsb_tw_v_rendement.Value
                    Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
                End With

                With Hsb_wtw_w_cop
                    .Visible = True
                    lbl_wtw_w_cop.Visible = True
                    lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
                End With
                With Hsb_wtw_w_koelen
                    .Visible = True
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_w_koelen.Visible = True
                lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10

                With obj_buiten
                    hsb_mb_t.Value = 14 * 10
                    .temp = hsb_mb_t.Value / 10
                    Call .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                With obj_munit6a
                    ' 21 * 10 = 210 gives 21.0 degrees. The humidity bar holds percent, so 50
                    ' becomes rel_vocht 0.5. Both values are set before berekening is passed them.
                    hsb_unit6_t.Value = 21 * 10
                    .temp = hsb_unit6_t.Value / 10
                    hsb_unit6_rv.Value = 50
                    .rel_vocht = hsb_unit6_rv.Value / 100
                    Call .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                With obj_munit5b
                    ' The bar holds tenths of g/kg: 10 gives waarde 1 and the label "1 g/Kg".
                    hsb_unit5_w.Value = 1 * 10
                    obj_munit5b.waarde = hsb_unit5_w.Value / 10
                    Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " g/Kg"

                End With


                ' The two efficiency bars are read as they stand, not reset. A value of 60 shows
                ' as "60% " in the frame title.
                wtw_rendement_1 = hsb_wtw_1.Value
                fra_wtw_1.Text = hsb_wtw_1.Value & "% "

                wtw_rendement_2 = hsb_wtw_2.Value
                fra_wtw_2.Text = hsb_wtw_2.Value & "% "

                ' Set after the outdoor, room and unit 5b values, so any handler this assignment
                ' raises runs with those values in place.
                Cbo_unit5.SelectedIndex = 3 'cooling+w source heat

                ' Takes the cooling setpoint assigned above, so it must stay after that line.
                With obj_munit2b
                    .temp = obj_wtw_a.waarde
                End With
                ' Called after obj_munit2b.temp takes the setpoint, so the outdoor text reflects
                ' the state set in this case.
                Call tekst_bunit()
                ' Runs last, once visibility, sizes and values for this setup are all set.
                teken_model_evmelor_dehumidification_before_heat_cold_regain()

        End Select



    End Sub
End Class
