Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every timer tick and recomputes the whole air chain. Several stages read states that
    ''' are only updated later in the same pass: obj_munit7b in the mixing step, obj_munit6b in
    ''' index 6 and obj_munit2b in index 8. Each tick therefore works with the previous tick's
    ''' values there, and the figures settle over repeated ticks.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' flag_start makes sturing_kleppen run on the first tick only. This handler never resets
        ' it.
        If flag_start = 0 Then
            ' sturing_kleppen runs before any of the calculations below on that first tick, so
            ' whatever it sets is in place before the first pass reads the unit states.
            Call sturing_kleppen()
            ' Any non-zero value makes the test above fail. Because nothing in this handler sets
            ' the flag back to 0, every later tick goes straight to the calculations.
            flag_start = 1
        End If

        '///////////////////////////////////////////////Warmtewisselaar////////////////////////////////////////////////////////////////////////////////////

        Select Case Cbo_wtw_k.SelectedIndex
            ' Indexes 0 to 3 share one exchanger model. They differ only in the moisture moved to
            ' the supply and in the labels shown.
            Case 0, 1, 2, 3  'twincoil, kruisstroomwisselaar, warmtewiel, sellero
                ' Mass-weighted mix of outdoor air and recirculated air. obj_munit7b.temp still
                ' holds the previous tick's value here, because 7b is recomputed further down.
                ' Example: qm_buit 2, qm_rec 1, qm_toev 3, outdoor 0 'C and 7b 21 'C give 7 'C.
                ' The result is a true average only while qm_toev equals qm_buit + qm_rec, and
                ' qm_toev must not be zero.
                obj_munit1a.temp = (qm_buit * obj_buiten.temp + qm_rec * obj_munit7b.temp) / (qm_toev)

                ' delta_t only selects the pass-through branch below; the exchanger formula in the
                ' other branch works out the difference itself. Example: 6a at 20 'C and a mix of
                ' 20 'C give 0, so both outlets copy their inlets.
                delta_t = obj_munit6a.temp - obj_munit1a.temp
                ' With no temperature difference or a zero efficiency, both sides pass through
                ' unchanged. This gives the same temperatures the formula below would.
                If delta_t = 0 Or wtw_rendement = 0 Then
                    ' The supply outlet 2b takes the mixed temperature unchanged. Its humidity is
                    ' only derived further down, once 1a's moisture for this tick is known.
                    obj_munit2b.temp = obj_munit1a.temp
                    ' The extract outlet 7a takes 6a's temperature unchanged. 7b is later derived
                    ' from it with 6a's moisture, so with no exchange 7b matches 6a.
                    obj_munit7a.temp = obj_munit6a.temp
                Else
                    ' wtw_rendement is a percentage of the available temperature difference.
                    ' Example: 6a at 20 'C, 1a at 0 'C and 70 give 2b 14 'C and 7a 6 'C. Both
                    ' sides move by the same 14 K, so this balance treats both streams as equal.
                    obj_munit2b.temp = (obj_munit6a.temp - obj_munit1a.temp) * (wtw_rendement / 100) + obj_munit1a.temp   ''munit2
                    ' 7a loses exactly the amount 2b gains, so in this branch 2b + 7a always
                    ' equals 1a + 6a. With a value of 100 the two sides swap temperatures: 2b
                    ' takes 6a's and 7a takes 1a's.
                    obj_munit7a.temp = obj_munit6a.temp - (obj_munit6a.temp - obj_munit1a.temp) * (wtw_rendement / 100)  ''munit7 
                End If

                'om munit6a te berekene
                With obj_munit6a
                    ' temp and rel_vocht of 6a are kept. abs_vocht and ntb are zeroed so that they
                    ' are recomputed from those two; 7b below reads the new abs_vocht.
                    .abs_vocht = 0
                    ' Throughout this handler ntb is cleared before the call, together with
                    ' whichever of rel_vocht or abs_vocht is to be derived. The fields left
                    ' non-zero act as the inputs.
                    .ntb = 0
                    ' Every state in this part takes the outdoor pressure, so a pressure set on
                    ' obj_buiten carries through the whole chain of this case.
                    .luchtdruk = obj_buiten.luchtdruk
                    ' The object's own fields are passed in. This way the call reads its inputs
                    ' from the same state and fills in the fields that were zeroed, here abs_vocht
                    ' and ntb.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                ' This copy relies on dp being read directly after 6a's berekening call. Moving
                ' another calculation in between would change which state dp is read after.
                obj_munit6a.dauwpunt = dp

                'om munit7b te berekene
                With obj_munit7b
                    ' 7b takes 7a's temperature and 6a's absolute humidity unchanged, for all four
                    ' exchanger types.
                    .temp = obj_munit7a.temp
                    ' Here rel_vocht is cleared instead of abs_vocht. 7b's relative humidity is
                    ' therefore derived from the copied temperature and moisture, and the clamp
                    ' below can then test it.
                    .rel_vocht = 0
                    .ntb = 0
                    ' Example: 6a at 8 g/kg gives 7b 8 g/kg whatever its temperature. Only the
                    ' saturation clamp below can lower that figure.
                    .abs_vocht = obj_munit6a.abs_vocht
                    .luchtdruk = obj_buiten.luchtdruk
                    ' After this call rel_vocht says how close the cooled extract air is to
                    ' saturation at 6a's moisture. A value above 1 means 7a's temperature is below
                    ' 6a's dew point.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' Cooling at constant moisture can push rel_vocht above 1. The state is then
                    ' recalculated on the saturation line: rel_vocht is fixed at 1 and abs_vocht
                    ' is zeroed so it is derived from the temperature, which drops the excess
                    ' moisture. The same pattern is used throughout this handler.
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        ' After this call abs_vocht holds the saturation value at 7b's
                        ' temperature, which is less than 6a's moisture. 7b therefore carries less
                        ' moisture than the extract air, and the recirculated part of the mix
                        ' below picks up that lower figure.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With


                'om munit1a te berekene
                With obj_munit1a
                    ' Moisture is mixed with the same weights as the temperature above. Here,
                    ' though, obj_munit7b already holds this tick's value from the block above, so
                    ' temperature and moisture of 1a come from different ticks.
                    .abs_vocht = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev
                    ' temp is not touched here, so 1a keeps the mixed temperature set at the top
                    ' of this case. Only the moisture and the derived values are new.
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' rel_vocht is derived from the mixed temperature and the mixed moisture. The
                    ' mix of two streams can land above saturation even when neither stream is
                    ' saturated.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' If the mixed moisture exceeds saturation at the mixed temperature, 1a is
                    ' moved onto the saturation line and the excess is dropped before 1a feeds 2b.
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' dp is read after the last berekening call on 1a, which is the saturated
                ' recalculation whenever the clamp above ran.
                obj_munit1a.dauwpunt = dp


                'om munit2b te berekene

                If Cbo_wtw_k.SelectedIndex = 2 Or Cbo_wtw_k.SelectedIndex = 3 Then
                    ' Only indexes 2 and 3 add the recovered moisture v_terug to the supply.
                    ' Indexes 0 and 1 keep 1a's absolute humidity.
                    obj_munit2b.abs_vocht = obj_munit1a.abs_vocht + v_terug
                Else
                    ' Example: 1a at 4 g/kg with v_terug 1.5 gives 2b 5.5 g/kg for indexes 2 and
                    ' 3. Here, for indexes 0 and 1, 2b stays at 4 g/kg.
                    obj_munit2b.abs_vocht = obj_munit1a.abs_vocht
                End If
                With obj_munit2b
                    ' Only ntb and rel_vocht are cleared, so 2b's temperature from the exchanger
                    ' step and the moisture just set are the inputs.
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' This call only derives 2b's relative humidity. The If below reads it, and
                    ' for 2b that If takes the place of the usual saturation clamp.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)

                End With

                ' If the heated supply ends up at or over saturation, 2b is restarted on the
                ' saturation line at 1a's dew point. It is then lowered until the energy balance
                ' below holds.
                If obj_munit2b.rel_vocht >= 1 Then
                    ' obj_dauwpunt is a scratch state. In this handler it only carries the
                    ' saturated state at a given dew point into the outlet state that is
                    ' recalculated after it.
                    With obj_dauwpunt
                        ' 1a's dew point was stored right after 1a's last berekening call above,
                        ' so it belongs to this tick's mixed air.
                        .temp = obj_munit1a.dauwpunt
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        ' With rel_vocht fixed at 1 and abs_vocht cleared, the call gives the
                        ' saturated state at that dew-point temperature.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    With obj_munit2b
                        ' Only the temperature is taken from obj_dauwpunt. 2b then recomputes its
                        ' own saturated state at that temperature, so both hold the same saturated
                        ' figures.
                        .temp = obj_dauwpunt.temp
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' over is the supply side's enthalpy gain (1a to 2b) minus the extract side's
                    ' enthalpy loss (6a to 7b), per kg and with no flow weighting. A positive
                    ' value means the supply gets more than the extract gives up.
                    over = obj_munit7b.enthalpie - obj_munit6a.enthalpie - (obj_munit1a.enthalpie - obj_munit2b.enthalpie)
                    ' Lowers 2b by 0.1 K per step along the saturation line until over drops under
                    ' 0.1 kJ/kg. tel caps this at 200 steps, or 20 K. When tel runs out, the last
                    ' state is kept even if over is still 0.1 or more.
                    tel = 200
                    ' tel is tested in the same expression as over, so the loop can stop on either
                    ' condition. If over is already under 0.1 at the dew point, the body never
                    ' runs and 2b stays on the dew point.
                    While Not (tel = 0 Or over < (0.1))
                        ' tel counts down from 200. If this cap is reached, 2b ends 20 K below the
                        ' dew point.
                        tel = tel - 1
                        With obj_munit2b
                            ' Each pass subtracts 0.1 from the current temperature. The repeated
                            ' Double subtraction adds up its rounding, so after n passes the value
                            ' is close to, but not exactly, the start minus 0.1 times n.
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            ' Each step recomputes 2b fully on the saturation line at the new
                            ' temperature. 2b's enthalpy drops and so does over.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' Only 2b changes inside the loop; 1a, 6a and 7b stay fixed. Example: over
                        ' at 0.35 that falls by 0.12 per step drops to 0.11 and then to -0.01, so
                        ' the loop stops after three steps with 2b 0.3 K below the dew point.
                        over = obj_munit7b.enthalpie - obj_munit6a.enthalpie - (obj_munit1a.enthalpie - obj_munit2b.enthalpie)
                    End While
                End If

                ' The extract side gets the same treatment. If 7b is saturated, it is restarted at
                ' 6a's dew point and lowered until the supply gain no longer exceeds the extract
                ' loss by 0.1 kJ/kg or more.
                If obj_munit7b.rel_vocht >= 1 Then
                    With obj_dauwpunt
                        ' 6a's dew point was stored right after 6a's berekening call near the top
                        ' of this case, from the temperature and relative humidity entered for the
                        ' extract air.
                        .temp = obj_munit6a.dauwpunt
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    With obj_munit7b
                        ' 7b restarts at 6a's dew point, on the saturation line, and the loop
                        ' below lowers it from there.
                        .temp = obj_dauwpunt.temp
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    ' This is the same quantity as over above, written from the supply side.
                    ' Lowering 7b raises the extract loss and so reduces over.
                    over = obj_munit2b.enthalpie - obj_munit1a.enthalpie - (obj_munit6a.enthalpie - obj_munit7b.enthalpie)
                    ' tel is reset, so this loop has its own 200 steps however many the supply
                    ' loop used.
                    tel = 200
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit7b
                            ' Lowering 7b's temperature on the saturation line reduces both its
                            ' moisture and its enthalpy, which increases the extract-side loss in
                            ' over.
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            ' As in the supply loop, 7b is recomputed on the saturation line after
                            ' each 0.1 K step.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' Only 7b changes here. The supply states 1a and 2b are as the supply
                        ' routine left them.
                        over = obj_munit2b.enthalpie - obj_munit1a.enthalpie - (obj_munit6a.enthalpie - obj_munit7b.enthalpie)

                    End While
                End If


                ' This inner Select only switches the diagram shown and fills the result labels.
                ' It changes no unit state.
                Select Case Cbo_wtw_k.SelectedIndex
                    ' Each exchanger case hides the other diagrams it names and shows its own, so
                    ' the picture follows the selected type.
                    Case 0 'twincoil
                        kruisstroomwisselaar.Visible = False
                        warmtewiel.Visible = False
                        sellero.Visible = False
                        warmtepomp_3.Visible = False
                        evmelor.Visible = False
                        ' twincoil is shown last, after the other diagrams in this case are
                        ' hidden.
                        twincoil.Visible = True

                        ' Efficiencies are fractions of the available difference between extract
                        ' 6a and mixed air 1a. Example: 2b 14, 1a 0 and 6a 20 give 0.7.
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        ' For indexes 0 and 1, 2b's abs_vocht equals 1a's unless the saturation
                        ' routine lowered it. In the usual case this ratio therefore shows 0.
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        ' The enthalpy ratio uses the same divisor pattern. Example: 1a at 10, 2b
                        ' at 24 and 6a at 30 kJ/kg give 0.7.
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        'warmtewinst
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' These two exchanger types move no moisture here, so total and latent
                        ' gain are left blank.
                        warmtewinst_totaal.Text = ""
                        ' The latent and total labels are set to empty text rather than 0.
                        ' Switching from index 2 or 3 therefore leaves no old values on screen.
                        warmtewinst_latent.Text = ""
                    ' Index 1 shows the same ratios and sensible gain as index 0; only the diagram
                    ' differs.
                    Case 1 'kruisstroomwisselaar
                        twincoil.Visible = False
                        warmtewiel.Visible = False
                        sellero.Visible = False
                        warmtepomp_3.Visible = False
                        evmelor.Visible = False
                        ' kruisstroomwisselaar is shown after the other diagrams in this case are
                        ' hidden.
                        kruisstroomwisselaar.Visible = True

                        ' The ratios are rounded to 2 decimals. Example: a temperature rise of
                        ' 13.96 K over a difference of 20 K shows 0.7.
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        'warmtewinst
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' As for index 0, total and latent gain are blanked because 2b's moisture
                        ' is not raised for this type.
                        warmtewinst_totaal.Text = ""
                        warmtewinst_latent.Text = ""
                    ' Index 2 is one of the two types whose supply moisture includes v_terug, so
                    ' total and latent gain are filled in here.
                    Case 2 'warmtewiel
                        twincoil.Visible = False
                        kruisstroomwisselaar.Visible = False
                        sellero.Visible = False
                        warmtepomp_3.Visible = False
                        evmelor.Visible = False
                        warmtewiel.Visible = True

                        ' All three ratios read the final states, after any saturation and balance
                        ' routine above has run.
                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        'warmtewinst
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' 1.2 and 1 act as air density (kg/m3) and specific heat (kJ/kg*K).
                        ' Example: qm_toev_m3 2 with an enthalpy rise of 10 kJ/kg gives 24.
                        warmtewinst_totaal.Text = "Heat Total               :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie), 1) & " kW"
                        ' Latent gain is total minus sensible. Example: an enthalpy rise of 10
                        ' kJ/kg and a temperature rise of 7 K at qm_toev_m3 2 give 24 - 16.8 =
                        ' 7.2.
                        warmtewinst_latent.Text = "Heat Latent             :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie) - (qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1)
                    ' Index 3 produces the same outputs as index 2. v_terug was added for both
                    ' when 2b's moisture was set.
                    Case 3 'sellero
                        twincoil.Visible = False
                        kruisstroomwisselaar.Visible = False
                        warmtewiel.Visible = False
                        warmtepomp_3.Visible = False
                        evmelor.Visible = False
                        sellero.Visible = True

                        temperatuurrendement.Text = "Temperature profit  :" & Math.Round((obj_munit2b.temp - obj_munit1a.temp) / (obj_munit6a.temp - obj_munit1a.temp), 2)
                        Vochtrendement.Text = "Humditity profit         :" & Math.Round((obj_munit2b.abs_vocht - obj_munit1a.abs_vocht) / (obj_munit6a.abs_vocht - obj_munit1a.abs_vocht), 2)
                        Enthalpierendement.Text = "Enthalpy profit         :" & Math.Round((obj_munit2b.enthalpie - obj_munit1a.enthalpie) / (obj_munit6a.enthalpie - obj_munit1a.enthalpie), 2)
                        'warmtewinst (sellero)
                        warmtewinst_voelbaar.Text = "Heat Gain                :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1) & " kW"
                        ' Total gain uses the enthalpy rise rather than the temperature rise, so
                        ' it includes the moisture from v_terug.
                        warmtewinst_totaal.Text = "Heat Total               :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie), 1) & " kW"
                        ' The latent label gets no unit suffix, unlike the sensible and total
                        ' labels.
                        warmtewinst_latent.Text = "Heat Latent             :" & Math.Round((qm_toev_m3) * 1.2 * 1 * (obj_munit2b.enthalpie - obj_munit1a.enthalpie) - (qm_toev_m3) * 1.2 * 1 * (obj_munit2b.temp - obj_munit1a.temp), 1)
                End Select

            ' Index 4 has no exchanger. A heat pump cools the extract air to obj_wtw_a and heats
            ' the supply with the condenser obj_wtw_b. The efficiency and gain labels are blanked
            ' because they do not apply.
            Case 4 'heatpumb-condensor 
                twincoil.Visible = False
                kruisstroomwisselaar.Visible = False
                warmtewiel.Visible = False
                ' warmtepomp is hidden here together with the exchanger diagrams. The heat-pump
                ' cases show warmtepomp_3 instead.
                warmtepomp.Visible = False
                sellero.Visible = False
                evmelor.Visible = False
                warmtepomp_3.Visible = True
                ' The three efficiency labels are emptied, because no exchanger ratio is computed
                ' for a heat pump.
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                'warmtewinst
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                ' Same mixing formula as indexes 0 to 3, again using 7b from the previous tick,
                ' because 7b is only recomputed further down in this case.
                obj_munit1a.temp = (qm_buit * obj_buiten.temp + qm_rec * obj_munit7b.temp) / (qm_toev)

                delta_t = obj_munit6a.temp - obj_munit1a.temp

                'bereken wtw-a
                With obj_wtw_a
                    ' The evaporator outlet keeps the extract air's moisture as a first guess. The
                    ' clamp below lowers it when waarde is under 6a's dew point.
                    .abs_vocht = obj_munit6a.abs_vocht
                    ' The extract air after the evaporator is set to the temperature waarde with
                    ' 6a's moisture, and is capped at saturation.
                    .temp = obj_wtw_a.waarde
                    ' ntb and rel_vocht are cleared, so the call derives them from waarde and 6a's
                    ' moisture.
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' waarde acts as the evaporator outlet setpoint. Example: waarde 5 'C with 6a
                    ' at 8 g/kg gives a state above saturation, and the clamp below then applies.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' When the clamp runs, wtw_a's moisture drops below 6a's. The enthalpy
                    ' difference used for the duty then includes the condensed moisture, not only
                    ' the temperature drop.
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken de koelcapaciteit unit_7a
                If obj_munit6a.temp > obj_munit7b.temp Then
                    ' The test just above compares against obj_munit7b.temp from the previous
                    ' tick. The evaporator duty is negative when the extract air is cooled. The
                    ' condenser gets that duty plus the compressor input, made positive. Example:
                    ' kw -10 with cop 4 gives e_kw 2.5 and condenser 12.5. obj_wtw_b.cop must not
                    ' be zero.
                    obj_wtw_a.kw = qm_toev * (obj_wtw_a.enthalpie - obj_munit6a.enthalpie)
                    ' The condenser duty is the absolute sum of the evaporator duty and the
                    ' compressor input. With a negative evaporator duty and a positive cop, that
                    ' equals the heat taken from the extract air plus e_kw.
                    obj_wtw_b.kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop + obj_wtw_a.kw)
                    ' The compressor input is the absolute evaporator duty divided by cop.
                    ' Example: -12 kW with cop 3 gives 4 kW.
                    obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    ' Only this label is rounded to 1 decimal. It is filled in both branches, so
                    ' it never keeps a value from an earlier tick.
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    ' The evaporator and condenser labels get the raw numbers without rounding.
                    ' The evaporator value shows as negative whenever the extract air is cooled.
                    lbl_evaporator.Text = obj_wtw_a.kw
                    lbl_condensor.Text = obj_wtw_b.kw
                Else
                    ' If 6a is not warmer than the previous 7b, the heat pump is treated as off.
                    ' All three duties drop to 0 and the labels show 0.
                    obj_wtw_a.kw = 0
                    obj_wtw_b.kw = 0
                    obj_wtw_b.e_kw = 0
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_evaporator.Text = obj_wtw_a.kw
                    lbl_condensor.Text = obj_wtw_b.kw
                End If

                'bereken unit7b
                With obj_munit7b
                    ' 7b starts from 6a's moisture. If the chosen temperature is below 6a's dew
                    ' point, the clamp below reduces it.
                    .abs_vocht = obj_munit6a.abs_vocht
                    ' This test runs before .temp is reassigned, so it still compares against the
                    ' previous 7b temperature. It is the same test that decided the duty above.
                    If obj_munit6a.temp > obj_munit7b.temp Then
                        ' Example: 6a at 22 'C, a previous 7b of 8 'C and waarde 5 give 7b 5 'C.
                        ' With a previous 7b of 23 'C, 7b takes 6a's 22 'C instead.
                        .temp = obj_wtw_a.temp
                    Else
                        ' With the heat pump off, 7b is simply the extract air at 6a's
                        ' temperature.
                        .temp = obj_munit6a.temp
                    End If
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken de temp buiten luch temp unit_1a
                With obj_munit1a
                    ' This moisture mix uses 7b as just recomputed in this case, while 1a's
                    ' temperature at the top of the case used the previous tick's 7b.
                    .abs_vocht = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 1a's temperature is not changed here; only its moisture and the values
                    ' derived from it are updated.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken unit2b
                With obj_munit2b
                    ' The condenser duty is turned into a temperature rise with an implied
                    ' specific heat of 1 kJ/kg*K. Example: 12.5 kW over qm_toev 2.5 adds 5 K.
                    ' Moisture stays as in 1a.
                    .temp = obj_munit1a.temp + obj_wtw_b.kw / qm_toev
                    ' Moisture is copied from 1a. The added term comes from a value passed through
                    ' Math.Abs, so 2b is not colder than 1a while qm_toev is positive.
                    .abs_vocht = obj_munit1a.abs_vocht
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' rel_vocht is derived at the raised temperature and 1a's moisture, so it
                    ' comes out lower than 1a's.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            ' In index 5 the exchanger comes first and the heat pump after it. 2a and 7a are the
            ' exchanger outlets; 2b and 7b are the heat pump outlets.
            Case 5 'heatpumb-condensor 
                ' Index 5 shows the same heat-pump diagram as index 4 and blanks the same labels.
                twincoil.Visible = False
                kruisstroomwisselaar.Visible = False
                warmtewiel.Visible = False
                warmtepomp.Visible = False
                sellero.Visible = False
                evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                'warmtewinst
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                ' As in index 4, the mix uses the previous tick's 7b, which is only recomputed
                ' near the end of this case.
                obj_munit1a.temp = (qm_buit * obj_buiten.temp + qm_rec * obj_munit7b.temp) / (qm_toev)
                ' delta_t uses 6a here. 6b holds the same temperature after the copy below, so the
                ' pass-through test gives the same result either way.
                delta_t = obj_munit6a.temp - obj_munit1a.temp
                ' 1b and 6b only copy temperatures here. 1b is shown later but its humidity is not
                ' recalculated in this case.
                obj_munit1b.temp = obj_munit1a.temp
                obj_munit6b.temp = obj_munit6a.temp

                'bereken unit1a
                With obj_munit1a
                    ' Inside this With block the line assigns 1a's abs_vocht to itself, so 1a
                    ' keeps the moisture left from the previous tick. The mix near the end of this
                    ' case then sets 1a's moisture for the next tick.
                    .abs_vocht = obj_munit1a.abs_vocht
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' This dew point belongs to 1a's temperature for this tick and its moisture from
                ' the previous tick. It is the restart point for 2a's saturation routine.
                obj_munit1a.dauwpunt = dp


                'bereken unit6b
                With obj_munit6b
                    ' 6b holds 6a's temperature, copied above, and 6a's moisture. It is the
                    ' extract air entering the exchanger.
                    .abs_vocht = obj_munit6a.abs_vocht
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' 6b's dew point, read here, is the restart point for 7a's saturation routine
                ' below.
                obj_munit6b.dauwpunt = dp


                'bereken unit2a
                If delta_t = 0 Or wtw_rendement = 0 Then
                    ' With no exchange, 2a is the mixed air unchanged.
                    obj_munit2a.temp = obj_munit1a.temp
                    ' 7a takes 6b's temperature. Its moisture and humidity are only filled in
                    ' after this If, where 7a is recalculated from 6b's moisture.
                    obj_munit7a.temp = obj_munit6b.temp
                    ' In this branch only 2a is recalculated. 7a is handled by the block after the
                    ' If.
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        ' 2a keeps 1a's moisture and temperature, so it matches 1a apart from any
                        ' clamp.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Same exchanger formula as indexes 0 to 3, with 6b as the warm side. The
                    ' outlets are 2a and 7a instead of 2b and 7a.
                    obj_munit2a.temp = (obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100) + obj_munit1a.temp   ''munit2
                    ' As before, 7a loses what 2a gains, so 2a + 7a equals 1a + 6b.
                    obj_munit7a.temp = obj_munit6b.temp - (obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)  ''munit7 

                    ' 7a is first computed with 6b's moisture and no clamp. Its rel_vocht can
                    ' therefore pass 1, which is what the saturation test below looks for.
                    With obj_munit7a
                        .abs_vocht = obj_munit6b.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        ' This call gives 7a the relative humidity that decides whether the
                        ' extract-side saturation routine runs.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        ' 2a keeps 1a's moisture at the higher exchanger temperature, so its
                        ' rel_vocht is normally below 1a's.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With


                    ' The supply outlet is restarted at 1a's dew point only when it came out at or
                    ' over saturation.
                    If obj_munit2a.rel_vocht >= 1 Then
                        With obj_dauwpunt
                            .temp = obj_munit1a.dauwpunt
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        With obj_munit2a
                            ' 2a takes the dew-point temperature and is then recalculated
                            ' saturated.
                            .temp = obj_dauwpunt.temp
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If


                    ' In index 5 this balance loop runs whenever the exchanger is active, not only
                    ' when 2a was saturated. Each step it takes puts 2a on the saturation line.
                    over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    tel = 200
                    ' Example: over already under 0.1 after the exchanger step leaves 2a as it
                    ' was. When it is 0.1 or more, each pass moves 2a 0.1 K down on the saturation
                    ' line.
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit2a
                            ' Like the other balance loops, this one walks 2a down in fixed 0.1 K
                            ' steps. Its resolution is therefore 0.1 K.
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' Only 2a changes inside the loop; 1a, 6b and 7a stay fixed.
                        over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    End While

                    ' The extract side is tested with 7a's rel_vocht from its first, unclamped
                    ' calculation.
                    If obj_munit7a.rel_vocht >= 1 Then
                        With obj_dauwpunt
                            ' 6b's dew point was stored right after 6b's berekening call above.
                            .temp = obj_munit6b.dauwpunt
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        With obj_munit7a
                            .temp = obj_dauwpunt.temp
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' This is the same balance as the supply loop, written from the supply
                        ' side, so lowering 7a reduces it.
                        over = obj_munit2a.enthalpie - obj_munit1a.enthalpie - (obj_munit6b.enthalpie - obj_munit7a.enthalpie)
                        ' tel is reset, so this loop also has up to 200 steps of 0.1 K.
                        tel = 200
                        While Not (tel = 0 Or over < (0.1))
                            tel = tel - 1
                            With obj_munit7a
                                .temp = .temp - 0.1
                                .abs_vocht = 0
                                .ntb = 0
                                .rel_vocht = 1
                                .luchtdruk = obj_buiten.luchtdruk
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With

                            ' Only 7a changes here, and 2a stays as the supply loop left it.
                            over = obj_munit2a.enthalpie - obj_munit1a.enthalpie - (obj_munit6b.enthalpie - obj_munit7a.enthalpie)

                        End While
                    End If
                End If

                'bereken unit7a
                With obj_munit7a
                    ' Recalculates 7a from its final temperature with 6b's moisture. This replaces
                    ' the moisture set by the saturation loop above, and the clamp then caps 7a at
                    ' saturation again.
                    .abs_vocht = obj_munit6b.abs_vocht
                    ' ntb and rel_vocht are cleared, so 7a's temperature and 6b's moisture are the
                    ' inputs.
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' This runs in both branches of the If above. In the pass-through branch it is
                    ' 7a's only calculation.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken wtw-a
                With obj_wtw_a
                    ' In this case the evaporator sees 7a, so wtw_a starts from 7a's moisture
                    ' instead of 6a's.
                    .abs_vocht = obj_munit7a.abs_vocht
                    ' waarde is again the evaporator outlet setpoint, as in index 4.
                    .temp = obj_wtw_a.waarde
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' rel_vocht is derived at waarde with 7a's moisture. The clamp below handles
                    ' setpoints below 7a's dew point.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                ' 7b's previous temperature is capped at the setpoint waarde before the test
                ' below.
                If obj_munit7b.temp > obj_wtw_a.waarde Then
                    ' Example: a previous 7b of 12 'C and waarde 6 reset 7b to 6 'C here. With 7a
                    ' at 10 'C the test below then switches the heat pump on.
                    obj_munit7b.temp = obj_wtw_a.waarde
                End If

                'bereken de koelcapaciteit unit_7a
                If obj_munit7a.temp > obj_munit7b.temp Then
                    ' Same duty rule as index 4, but the evaporator now works on 7a, the extract
                    ' air after the exchanger.
                    obj_wtw_a.kw = qm_toev * (obj_wtw_a.enthalpie - obj_munit7a.enthalpie)
                    ' The condenser duty is made positive in the same way as in index 4.
                    obj_wtw_b.kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop + obj_wtw_a.kw)
                    ' Example: an evaporator duty of -9 kW with cop 3 gives a compressor input of
                    ' 3 kW and a condenser duty of 12 kW.
                    obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    ' In this case the duties go to lbl_Unit7b_kw and Lbl_unit2b_kw, rounded to 1
                    ' decimal, instead of the evaporator and condenser labels used by index 4.
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & "kW"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & "kW"
                Else
                    ' With the heat pump off, all three duties are 0, so 2b below gets no extra
                    ' heat.
                    obj_wtw_a.kw = 0
                    obj_wtw_b.kw = 0
                    obj_wtw_b.e_kw = 0
                    lbl_e_input.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & "kW"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & "kW"
                End If

                'bereken unit7b
                With obj_munit7b
                    .abs_vocht = obj_munit7a.abs_vocht
                    ' 7b was capped at waarde above before this test. The test therefore gives the
                    ' same answer as the one that set the duty.
                    If obj_munit7a.temp > obj_munit7b.temp Then
                        ' With the heat pump on, 7b takes the evaporator outlet state's
                        ' temperature, which is waarde.
                        .temp = obj_wtw_a.temp
                    Else
                        ' With the heat pump off, 7b is 7a unchanged.
                        .temp = obj_munit7a.temp
                    End If

                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 7b's moisture is 7a's. The clamp below lowers it when waarde is under 7a's
                    ' dew point.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken de temp buiten luch temp unit_1a
                With obj_munit1a
                    ' This mix uses 7b as just recomputed, and the result is what 1a carries into
                    ' the next tick, since 1a's moisture is not mixed at the start of this case.
                    .abs_vocht = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 1a's temperature is not changed here, so 1a's temperature and moisture again
                    ' come from different points in the pass.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken unit2b
                With obj_munit2b
                    ' 2b starts from the exchanger outlet 2a, not from 1a.
                    .temp = obj_munit2a.temp + obj_wtw_b.kw / qm_toev
                    ' Moisture is 2a's. That is 1a's moisture unless the supply saturation routine
                    ' moved 2a onto the saturation line.
                    .abs_vocht = obj_munit2a.abs_vocht
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' Condenser heat raises 2b above 2a at constant moisture, so 2b's rel_vocht
                    ' comes out lower than 2a's.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            ' In index 6 the exchanger feeds a heat pump on the supply (2a to 2b), and unit3
            ' follows on the supply. 6b is taken from 3b at the end of this case, so the
            ' exchanger's other side uses the previous tick's 3b.
            Case 6 'heatpumb-condensor 
                ' Index 6 shows the heat-pump diagram and blanks the exchanger labels in the same
                ' way as indexes 4 and 5.
                twincoil.Visible = False
                kruisstroomwisselaar.Visible = False
                warmtewiel.Visible = False
                warmtepomp.Visible = False
                sellero.Visible = False
                evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                'warmtewinst
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                ' The mix uses 7b from the previous tick, because 7b is recomputed at the end of
                ' this case.
                obj_munit1a.temp = (qm_buit * obj_buiten.temp + qm_rec * obj_munit7b.temp) / (qm_toev)
                With obj_munit1a
                    ' Here the moisture is mixed at the start of the case, together with the
                    ' temperature, both from the previous tick's 7b.
                    .abs_vocht = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 1a is computed from this tick's outdoor air and the previous 7b, so its dew
                    ' point below belongs to that mix.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' 1a's dew point is the restart point for 2a's saturation routine below.
                obj_munit1a.dauwpunt = dp

                ' obj_munit6b is only set later in this case, so this uses the previous tick's
                ' value.
                delta_t = obj_munit6b.temp - obj_munit1a.temp

                'bereken unit2a
                If delta_t = 0 Or wtw_rendement = 0 Then
                    ' With no exchange, 2a is the mixed air.
                    obj_munit2a.temp = obj_munit1a.temp
                    ' 7a takes the previous tick's 6b temperature. Its moisture is set after unit3
                    ' has produced this tick's 6b.
                    obj_munit7a.temp = obj_munit6b.temp
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        ' Only 2a is recalculated in this branch. 7a gets its moisture later from
                        ' this tick's 6b.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Same exchanger formula as index 5, with the warm side taken from the
                    ' previous tick's 6b.
                    obj_munit2a.temp = (obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100) + obj_munit1a.temp  ''munit2
                    obj_munit7a.temp = obj_munit6b.temp - (obj_munit6b.temp - obj_munit1a.temp) * (wtw_rendement / 100)  ''munit7 

                    With obj_munit7a
                        ' 7a here uses the previous tick's 6b moisture. It is used only for the
                        ' balance below, and 7a is recalculated after unit3.
                        .abs_vocht = obj_munit6b.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With


                    ' The supply outlet is moved onto the saturation line only if the exchanger
                    ' step left it at or over saturation.
                    If obj_munit2a.rel_vocht >= 1 Then
                        With obj_dauwpunt
                            .temp = obj_munit1a.dauwpunt
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' This balance loop runs whenever the exchanger is active, as in index 5.
                    over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    tel = 200
                    ' The loop stops either when over drops under 0.1 kJ/kg or after 200 steps of
                    ' 0.1 K.
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit2a
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        over = obj_munit7a.enthalpie - obj_munit6b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    End While
                End If

                'bereken unit2b
                With obj_munit2b
                    ' 2b keeps 2a's moisture in both branches of the test below.
                    .abs_vocht = obj_munit2a.abs_vocht
                    ' The test uses 2b's temperature from the previous tick. Once that reached
                    ' waarde, 2b is held at waarde; otherwise it follows 2a.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then
                        ' Example with waarde 20: a previous 2b of 21 'C gives 20 'C. A previous
                        ' 2b of 19 'C lets 2b follow 2a, for example 23 'C, and the next tick then
                        ' holds it at 20.
                        .temp = obj_wtw_a.waarde
                    Else
                        .temp = obj_munit2a.temp
                    End If
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' This clamp also triggers at exactly 1, where it recomputes the state on the
                    ' saturation line and leaves it at 1.
                    If .rel_vocht >= 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With


                'bereken unit3     

                Select Case Cbo_unit3.SelectedIndex
                    ' Cases 0 and 1 are identical: waarde is added as a temperature rise at
                    ' constant moisture.
                    Case 0  'verwarm op constante temperatuur
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            ' Example: 2b at 18 'C and waarde 4 give 3b 22 'C at 2b's moisture.
                            .temp = obj_munit2b.temp + obj_munit3b.waarde
                            ' 3b takes 2b's pressure, which is the outdoor pressure set on 2b
                            ' above.
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 1  'verwarm op constante temperatuur
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            ' Same calculation as case 0, so both entries of the selector give the
                            ' same 3b.
                            .temp = obj_munit2b.temp + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    ' waarde is added to abs_vocht in g/kg at constant temperature. Anything above
                    ' saturation is dropped by the clamp.
                    Case 2  'bevochtig op constante verdrampingswarmte
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            ' Example: 2b at 6 g/kg and waarde 2 give 3b 8 g/kg at 2b's
                            ' temperature, unless the clamp below lowers it.
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' The clamp also brings 3b's enthalpy and moisture back onto the
                        ' saturation line at 2b's temperature.
                        If obj_munit3b.rel_vocht > 1 Then
                            With obj_munit3b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    ' 2b is recalculated first so that its dp becomes the dew-point floor for 3b.
                    Case 3 'bevochtig op constante verdamperwaarmte
                        With obj_munit2b
                            .rel_vocht = 0
                            .ntb = 0
                            ' Clearing rel_vocht makes the call derive it from 2b's temperature
                            ' and moisture, so 2b's enthalpy and dew point are current before the
                            ' solve below uses them.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            .dauwpunt = dp
                        End With
                        ' dauwpunt_aanvoerlucht keeps this value after the handler ends. It is
                        ' only overwritten the next time a humidifier case of this kind runs.
                        dauwpunt_aanvoerlucht = dp
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            ' This first call uses 2b's temperature with the added moisture. The
                            ' enthalpy solve below then replaces that temperature.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        ' The enthalpy solve runs only when 3b is above 0 'C, waarde is positive
                        ' and 2b is not saturated. Otherwise 3b keeps 2b's temperature with the
                        ' added moisture.
                        If obj_munit3b.temp > 0 Then
                            ' Both conditions must hold for the solve. With waarde 0 or a
                            ' saturated 2b, 3b keeps 2b's temperature.
                            If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                                ' Solves h = 1.006*t + x*(2500.6 + 1.864*t) for t, with x in kg/kg
                                ' taken from abs_vocht in g/kg, so 3b keeps 2b's enthalpy while it
                                ' gains moisture. Example: h 40 kJ/kg and 8 g/kg give (40 - 20.0)
                                ' / 1.0209, about 19.6 'C.
                                unit_3_nieuw_temp = (obj_munit2b.enthalpie - obj_munit3b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit3b.abs_vocht / 1000 * 1.864)
                                ' The solve can give 0 or less when 2b's enthalpy is low compared
                                ' with the latent part of the new moisture. The temperature is
                                ' then floored.
                                If unit_3_nieuw_temp > 0 Then
                                    obj_munit3b.temp = unit_3_nieuw_temp
                                Else
                                    ' The solved temperature is floored at 0 'C.
                                    obj_munit3b.temp = 0
                                End If

                                'bereken unit3b
                                With obj_munit3b
                                    .ntb = 0
                                    .rel_vocht = 0
                                    ' Only temp changed since the last call. abs_vocht still holds
                                    ' the added moisture, so rel_vocht is derived again at the
                                    ' new, lower temperature.
                                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                                End With
                            Else
                                ' 3b already holds 2b's temperature from the block above, and no
                                ' berekening follows, so 3b stays as first computed.
                                obj_munit3b.temp = obj_munit2b.temp
                            End If
                        End If
                        With obj_munit3b
                            ' The clamp runs after the solve, because the lower temperature can
                            ' push rel_vocht above 1.
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                        With obj_munit3b
                            ' 3b may not end below the dew point of the air entering this unit. If
                            ' it does, it is pinned there, saturated.
                            If .temp < dauwpunt_aanvoerlucht Then
                                ' Example: a solved 3b of 9 'C with an inlet dew point of 10 'C is
                                ' moved to 10 'C on the saturation line.
                                .temp = dauwpunt_aanvoerlucht
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                    Case 4 'bevochtig met stoom
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            ' rel_vocht copied from 2b is cleared again before the call, so 2b's
                            ' rel_vocht does not reach berekening.
                            .rel_vocht = obj_munit2b.rel_vocht
                            .abs_vocht = obj_munit2b.abs_vocht
                            .enthalpie = obj_munit2b.enthalpie
                            ' waarde is added to the pressure, not to the temperature or the
                            ' moisture. rel_vocht is then derived at the raised pressure with 2b's
                            ' temperature and moisture.
                            .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde
                            .ntb = 0
                            .rel_vocht = 0
                            ' The arguments are written out in full but name the same fields as
                            ' the short form used elsewhere.
                            .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End With
                        ' The clamp applies at the raised pressure, so the saturation moisture is
                        ' taken at that pressure.
                        If obj_munit3b.rel_vocht > 1 Then
                            With obj_munit3b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                    ' 3a is the evaporator outlet at its own temperature with 2b's moisture. A
                    ' relative humidity above 0.99 is treated as saturated and set to exactly 1.
                    Case 5  'ondakoeling  
                        ' 3a's temperature is not assigned anywhere in this handler. The value it
                        ' holds acts as the evaporator outlet temperature.
                        With obj_munit3a
                            .abs_vocht = obj_munit2b.abs_vocht
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            ' rel_vocht is derived for 3a's temperature at 2b's moisture. When 3a
                            ' is below 2b's dew point it comes out above 1.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit3a.rel_vocht > 0.99 Then
                            With obj_munit3a
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                        ' The evaporator only counts as running when it cools. Otherwise all three
                        ' duties are set to 0.
                        If obj_munit2b.temp > obj_munit3a.temp Then
                            ' The evaporator duty is negative when 3a is colder than 2b. The
                            ' condenser gets that duty plus the compressor input, made positive.
                            ' obj_munit3b.cop must not be zero.
                            obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)  'warmteverlies per kw
                            ' Example: an evaporator duty of -8 kW with cop 4 gives a compressor
                            ' input of 2 kW.
                            obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) 'warmteverlies per kw
                            ' With the same -8 kW and cop 4, the condenser duty is 10 kW.
                            obj_munit3b.kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop + obj_munit3a.kw)


                        Else
                            obj_munit3a.kw = 0
                            obj_munit3b.e_kw = 0
                            obj_munit3b.kw = 0
                        End If
                        ' These labels are filled on every tick this case runs, including when the
                        ' duties are 0.
                        lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                        lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                        lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"

                        'Bereken unit3b na koeling
                        With obj_munit3b
                            If obj_munit2b.temp > obj_munit3a.temp Then
                                ' The condenser heat is added to 2b's temperature with an implied
                                ' specific heat of 1 kJ/kg*K. The moisture is taken from 3a, so
                                ' what was removed in the evaporator stays removed.
                                .temp = obj_munit2b.temp + obj_munit3b.kw / qm_toev
                            Else
                                ' With the evaporator off, 3b keeps 2b's temperature.
                                .temp = obj_munit2b.temp
                            End If
                            ' 3b's moisture comes from 3a, so any condensate removed in the
                            ' evaporator does not return.
                            .abs_vocht = obj_munit3a.abs_vocht
                            .luchtdruk = obj_munit3a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' Like 3a, 3b counts as saturated above 0.99 and is recomputed at exactly
                        ' 1.
                        If obj_munit3b.rel_vocht > 0.99 Then
                            With obj_munit3b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    ' 3b is a plain copy of 2b, with no calculation.
                    Case 6 'bevochtig met waterinsperingt   
                        ' No berekening call follows, so 3b's dew point is not refreshed in this
                        ' case.
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .rel_vocht = obj_munit2b.rel_vocht
                            .abs_vocht = obj_munit2b.abs_vocht
                            .enthalpie = obj_munit2b.enthalpie
                            ' The pressure is copied without the offset that the steam case adds.
                            .luchtdruk = obj_munit2b.luchtdruk
                        End With
                End Select

                'bereken unit6b
                With obj_munit6b
                    ' 6b takes 3b's state; 7a and 7b below are then derived from it.
                    .temp = obj_munit3b.temp
                    ' rel_vocht is cleared so it is derived from 3b's temperature and moisture.
                    .rel_vocht = 0
                    .abs_vocht = obj_munit3b.abs_vocht
                    .ntb = 0
                    .luchtdruk = obj_munit3b.luchtdruk
                    ' 6b's pressure is 3b's, which in the steam case includes waarde.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken unit7a
                With obj_munit7a
                    ' 7a keeps the temperature set by the exchanger step, which used the previous
                    ' tick's 6b. Only its moisture is replaced by this tick's 6b.
                    .rel_vocht = 0
                    .abs_vocht = obj_munit6b.abs_vocht
                    .ntb = 0
                    ' 7a takes 3b's pressure, like 6b above.
                    .luchtdruk = obj_munit3b.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken wtw-a
                If obj_munit2a.temp > obj_munit2b.temp Then
                    'bereken de koelcapaciteit unit_2a
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    ' If 2a is warmer than 2b, the heat pump cooled the supply. Its duty is then
                    ' negative, and the condenser heat goes to the extract side 7b.
                    obj_wtw_b.kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop + obj_wtw_a.kw)
                    ' Example: a supply-side duty of -6 kW with cop 3 gives a compressor input of
                    ' 2 kW and condenser heat of 8 kW on the extract side.
                    obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    ' Here Lbl_unit2b_kw shows the evaporator and lbl_Unit7b_kw the condenser, the
                    ' opposite of index 5, and both carry a space before the unit.
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                Else
                    ' With 2a not warmer than 2b the heat pump counts as off, so 7b below gets no
                    ' heat.
                    obj_wtw_a.kw = 0
                    obj_wtw_b.kw = 0
                    obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                End If

                'bereken unit7b
                With obj_munit7b
                    .abs_vocht = obj_munit7a.abs_vocht
                    ' Example: 2a at 24 'C and 2b held at 20 'C count as cooling on the supply. 7b
                    ' then gets the condenser heat.
                    If obj_munit2a.temp > obj_munit2b.temp Then
                        ' The condenser heat is added to 7a with an implied specific heat of 1
                        ' kJ/kg*K.
                        .temp = obj_munit7a.temp + obj_wtw_b.kw / qm_toev
                    Else
                        ' With the heat pump off, 7b equals 7a.
                        .temp = obj_munit7a.temp
                    End If

                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_munit3b.luchtdruk
                    ' 7b takes 3b's pressure, like 6b and 7a.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With


            ' In index 7, unit4 treats the extract air 6a before the exchanger. The exchanger then
            ' runs between mixed air 1a and 4b, and unit3 treats the supply after 2b.
            Case 7 'heatpumb-condensor 
                ' Index 7 shows the heat-pump diagram and blanks the exchanger labels in the same
                ' way as indexes 4 to 6.
                twincoil.Visible = False
                kruisstroomwisselaar.Visible = False
                warmtewiel.Visible = False
                warmtepomp.Visible = False
                sellero.Visible = False
                evmelor.Visible = False
                warmtepomp_3.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                'warmtewinst
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                'bereken unit4
                Select Case Cbo_unit4.SelectedIndex
                    Case 0  'verwarm op constante temperatuur
                        With obj_munit4b
                            .abs_vocht = obj_munit6a.abs_vocht
                            ' Unit4 reads 6a here, so in this case it treats the extract air.
                            ' Example: 6a at 22 'C and waarde 3 give 4b 25 'C.
                            .temp = obj_munit6a.temp + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 1  'verwarm op constante temperatuur
                        With obj_munit4b
                            .abs_vocht = obj_munit6a.abs_vocht
                            ' Same calculation as case 0.
                            .temp = obj_munit6a.temp + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 2  'bevochtig op constante verdrampingswarmte
                        With obj_munit4b
                            .temp = obj_munit6a.temp
                            ' waarde is added to 6a's moisture at 6a's temperature. The clamp
                            ' below removes anything above saturation.
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit4b.rel_vocht > 1 Then
                            With obj_munit4b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    Case 3 'bevochtig op constante verdamperwaarmte
                        With obj_munit6a
                            .rel_vocht = 0
                            ' 6a's rel_vocht is cleared and derived again from its temperature and
                            ' moisture, so 6a's dew point and enthalpy are current for the solve.
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            .dauwpunt = dp
                        End With
                        ' The extract air's dew point becomes the floor for 4b in this case.
                        dauwpunt_aanvoerlucht = dp
                        With obj_munit4b
                            .temp = obj_munit6a.temp
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit4b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        If obj_munit4b.temp > 0 Then
                            ' The solve runs only with a positive waarde and an unsaturated 6a.
                            ' Otherwise 4b keeps 6a's temperature.
                            If obj_munit4b.waarde > 0 And obj_munit6a.rel_vocht < 1 Then
                                ' This is the same constant-enthalpy solve as for unit3, starting
                                ' from 6a.
                                unit_4_nieuw_temp = (obj_munit6a.enthalpie - obj_munit4b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit4b.abs_vocht / 1000 * 1.864)
                                ' A non-positive result is floored at 0 'C, as for unit3.
                                If unit_4_nieuw_temp > 0 Then
                                    obj_munit4b.temp = unit_4_nieuw_temp
                                Else
                                    obj_munit4b.temp = 0
                                End If

                                'bereken unit4b
                                With obj_munit4b
                                    .ntb = 0
                                    .rel_vocht = 0
                                    ' abs_vocht still holds the added moisture, so rel_vocht is
                                    ' derived at the solved temperature.
                                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                                End With
                            Else
                                ' 4b already holds 6a's temperature, so this assignment leaves it
                                ' as it is.
                                obj_munit4b.temp = obj_munit6a.temp
                            End If
                        End If
                        With obj_munit4b
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                        With obj_munit4b
                            ' 4b may not end below 6a's dew point. If it does, it is pinned there
                            ' on the saturation line.
                            If .temp < dauwpunt_aanvoerlucht Then
                                .temp = dauwpunt_aanvoerlucht
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                    Case 4 'bevochtig met stoom
                        With obj_munit4b
                            .temp = obj_munit6a.temp
                            .rel_vocht = obj_munit6a.rel_vocht
                            .abs_vocht = obj_munit6a.abs_vocht
                            .enthalpie = obj_munit6a.enthalpie
                            ' As for unit3, the steam case adds waarde to the pressure rather than
                            ' to the moisture.
                            .luchtdruk = obj_munit6a.luchtdruk + obj_munit4b.waarde
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                        End With
                        If obj_munit4b.rel_vocht > 1 Then
                            With obj_munit4b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                    Case 5  'ondakoeling  
                        With obj_munit4a
                            ' 4a's temperature is not set in this handler and acts as the
                            ' evaporator outlet temperature. The moisture is the extract air's.
                            .abs_vocht = obj_munit6a.abs_vocht
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' 4a counts as saturated above 0.99.
                        If obj_munit4a.rel_vocht > 0.99 Then
                            With obj_munit4a
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                        ' The evaporator only counts as running when 6a is warmer than 4a.
                        If obj_munit6a.temp > obj_munit4a.temp Then
                            obj_munit4a.kw = qm_toev * (obj_munit4a.enthalpie - obj_munit6a.enthalpie)  'warmteverlies per kw
                            obj_munit4b.e_kw = Math.Abs(obj_munit4a.kw / obj_munit4b.cop) 'warmteverlies per kw
                            ' The condenser duty is the absolute evaporator duty plus the
                            ' compressor input, as for unit3.
                            obj_munit4b.kw = Math.Abs(obj_munit4a.kw / obj_munit4b.cop + obj_munit4a.kw)
                        Else
                            obj_munit4a.kw = 0
                            obj_munit4b.e_kw = 0
                            obj_munit4b.kw = 0
                        End If
                        ' These labels are set on each tick this case runs.
                        lbl_unit4_verdamper.Text = Math.Round(obj_munit4a.kw, 1) & " Kw"
                        lbl_unit4_condensor.Text = Math.Round(obj_munit4b.kw, 1) & " Kw"
                        lbl_unit4_e_input.Text = "< E_Input : " & Math.Round(obj_munit4b.e_kw, 1) & " Kw"

                        'Bereken unit4b na koeling
                        With obj_munit4b
                            If obj_munit6a.temp > obj_munit4a.temp Then
                                ' Here the condenser heat is added to 6a's temperature.
                                .temp = obj_munit6a.temp + obj_munit4b.kw / qm_toev
                            Else
                                .temp = obj_munit6a.temp
                            End If
                            ' 4b takes 4a's moisture, so the moisture removed in the evaporator
                            ' stays removed.
                            .abs_vocht = obj_munit4a.abs_vocht
                            .luchtdruk = obj_munit4a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        ' 4b is clamped at 0.99 like 4a.
                        If obj_munit4b.rel_vocht > 0.99 Then
                            With obj_munit4b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    Case 6 'bevochtig met waterinsperingt   
                        With obj_munit4b
                            ' 4b copies 6a's state without a berekening call, so 4b's dew point is
                            ' not refreshed here.
                            .temp = obj_munit6a.temp
                            .rel_vocht = obj_munit6a.rel_vocht
                            .abs_vocht = obj_munit6a.abs_vocht
                            .enthalpie = obj_munit6a.enthalpie
                            .luchtdruk = obj_munit6a.luchtdruk
                        End With
                End Select


                'bereken de temp buiten luch temp unit_1a
                obj_munit1a.temp = (qm_buit * obj_buiten.temp + qm_rec * obj_munit7b.temp) / (qm_toev)
                ' The mix uses 7b from the previous tick, because 7b is recomputed at the end of
                ' this case.
                With obj_munit1a
                    ' As in index 6, 1a's moisture is mixed with the previous tick's 7b at the
                    ' start of the exchanger part.
                    .abs_vocht = (qm_buit * obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' 1a's dew point is the restart point for 2a's saturation routine below.
                obj_munit1a.dauwpunt = dp

                ' The exchanger's warm side is 4b, unit4's outlet, computed earlier in this case.
                delta_t = obj_munit4b.temp - obj_munit1a.temp

                'bereken unit2a
                If delta_t = 0 Or wtw_rendement = 0 Then
                    ' With no exchange, 2a is the mixed air.
                    obj_munit2a.temp = obj_munit1a.temp
                    ' 7a takes 4b's temperature. Its moisture is set after unit3.
                    obj_munit7a.temp = obj_munit4b.temp
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Same exchanger formula, with 4b as the warm side. Example: 4b at 25 'C, 1a
                    ' at 5 'C and 60 give 2a 17 'C and 7a 13 'C.
                    obj_munit2a.temp = (obj_munit4b.temp - obj_munit1a.temp) * (wtw_rendement / 100) + obj_munit1a.temp ''munit2
                    obj_munit7a.temp = obj_munit4b.temp - (obj_munit4b.temp - obj_munit1a.temp) * (wtw_rendement / 100) ''munit7

                    With obj_munit7a
                        ' For the balance below, 7a is computed here with 4b's moisture and no
                        ' clamp.
                        .abs_vocht = obj_munit4b.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With


                    ' The supply outlet is restarted at 1a's dew point only if it came out at or
                    ' over saturation.
                    If obj_munit2a.rel_vocht >= 1 Then
                        With obj_dauwpunt
                            .temp = obj_munit1a.dauwpunt
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' over uses 4b as the warm inlet in place of 6b.
                    over = obj_munit7a.enthalpie - obj_munit4b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    tel = 200
                    ' Up to 200 steps of 0.1 K, as in the other balance loops.
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit2a
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        over = obj_munit7a.enthalpie - obj_munit4b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    End While
                End If

                'bereken unit2b
                With obj_munit2b
                    ' 2b keeps 2a's moisture in both branches of the test below.
                    .abs_vocht = obj_munit2a.abs_vocht
                    ' 2b is held at waarde the same way as in index 6, based on the previous
                    ' tick's 2b.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then
                        .temp = obj_wtw_a.waarde
                    Else
                        .temp = obj_munit2a.temp
                    End If
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' This clamp also triggers at exactly 1 and recomputes 2b on the saturation
                    ' line.
                    If .rel_vocht >= 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken unit3         
                Select Case Cbo_unit3.SelectedIndex
                    Case 0  'verwarm op constante temperatuur
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            ' Unit3 here reads 2b, as in index 6. Example: 2b at 20 'C and waarde
                            ' 2 give 22 'C.
                            .temp = obj_munit2b.temp + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 1  'verwarm op constante temperatuur
                        With obj_munit3b
                            .abs_vocht = obj_munit2b.abs_vocht
                            ' Same calculation as case 0.
                            .temp = obj_munit2b.temp + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 2  'bevochtig op constante verdrampingswarmte
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            ' waarde is added to 2b's moisture at 2b's temperature.
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit3b.rel_vocht > 1 Then
                            obj_munit3b.abs_vocht = 0
                            obj_munit3b.rel_vocht = 1
                            obj_munit3b.ntb = 0
                            ' Same clamp as elsewhere, written without a With block. The fields
                            ' are the same.
                            obj_munit3b.berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End If

                    Case 3 'bevochtig op constante verdamperwaarmte
                        With obj_munit2b
                            .rel_vocht = 0
                            .ntb = 0
                            ' 2b is recalculated so that its dew point and enthalpy are current
                            ' before the solve.
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            .dauwpunt = dp
                        End With
                        ' 2b's dew point becomes the floor for 3b in this case.
                        dauwpunt_aanvoerlucht = dp
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        If obj_munit3b.temp > 0 Then
                            If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                                ' Same constant-enthalpy solve as in index 6, starting from 2b.
                                unit_3_nieuw_temp = (obj_munit2b.enthalpie - obj_munit3b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit3b.abs_vocht / 1000 * 1.864)
                                If unit_3_nieuw_temp > 0 Then
                                    obj_munit3b.temp = unit_3_nieuw_temp
                                Else
                                    obj_munit3b.temp = 0
                                End If

                                'bereken unit3b
                                With obj_munit3b
                                    .ntb = 0
                                    .rel_vocht = 0
                                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                                End With
                            Else
                                ' 3b already holds 2b's temperature, so no recalculation follows.
                                obj_munit3b.temp = obj_munit2b.temp
                            End If
                        End If
                        With obj_munit3b
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                        With obj_munit3b
                            ' 3b may not end below 2b's dew point.
                            If .temp < dauwpunt_aanvoerlucht Then
                                .temp = dauwpunt_aanvoerlucht
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                    Case 4 'bevochtig met stoom
                        With obj_munit3b
                            .temp = obj_munit2b.temp
                            .rel_vocht = obj_munit2b.rel_vocht
                            .abs_vocht = obj_munit2b.abs_vocht
                            .enthalpie = obj_munit2b.enthalpie
                            ' The steam case again adds waarde to the pressure.
                            .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                        End With
                        If obj_munit3b.rel_vocht > 1 Then
                            With obj_munit3b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                    Case 5  'ondakoeling  
                        With obj_munit3a
                            ' 3a's temperature, not set in this handler, is the evaporator outlet
                            ' temperature.
                            .abs_vocht = obj_munit2b.abs_vocht
                            .luchtdruk = obj_munit2b.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit3a.rel_vocht > 0.99 Then
                            With obj_munit3a
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                        ' The evaporator only counts as running when 2b is warmer than 3a.
                        If obj_munit2b.temp > obj_munit3a.temp Then
                            obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)  'warmteverlies per kw
                            obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) 'warmteverlies per kw

                            ' The condenser duty is the absolute sum, as in index 6.
                            obj_munit3b.kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop + obj_munit3a.kw)
                        Else
                            obj_munit3a.kw = 0
                            obj_munit3b.e_kw = 0
                            obj_munit3b.kw = 0
                        End If
                        ' These labels are set on each tick this case runs.
                        lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                        lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                        lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"

                        'Bereken unit3b na koeling
                        With obj_munit3b
                            If obj_munit2b.temp > obj_munit3a.temp Then
                                ' As in index 6, the condenser heat is added to 2b's temperature.
                                .temp = obj_munit2b.temp + obj_munit3b.kw / qm_toev
                            Else
                                .temp = obj_munit2b.temp
                            End If
                            ' 3b's moisture is 3a's, so the condensate removed in the evaporator
                            ' stays removed.
                            .abs_vocht = obj_munit3a.abs_vocht
                            .luchtdruk = obj_munit3a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit3b.rel_vocht > 0.99 Then
                            With obj_munit3b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    Case 6 'bevochtig met waterinsperingt   
                        With obj_munit3b
                            ' No berekening call follows, so 3b's dew point is not refreshed in
                            ' this case.
                            .temp = obj_munit2b.temp
                            .rel_vocht = obj_munit2b.rel_vocht
                            .abs_vocht = obj_munit2b.abs_vocht
                            .enthalpie = obj_munit2b.enthalpie
                            .luchtdruk = obj_munit2b.luchtdruk
                        End With
                End Select

                'bereken unit7a
                With obj_munit7a
                    ' 7a takes the moisture of 4b, the air that entered the exchanger's warm side.
                    .rel_vocht = 0
                    .abs_vocht = obj_munit4b.abs_vocht
                    .ntb = 0
                    ' 7a takes 3b's pressure, as in index 6.
                    .luchtdruk = obj_munit3b.luchtdruk
                    ' 7a keeps the temperature set by the exchanger step. Only its moisture and
                    ' derived values are new.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken wtw-a
                If obj_munit2a.temp > obj_munit2b.temp Then
                    'bereken de koelcapaciteit unit_2a
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    ' Example: a supply-side duty of -6 kW with cop 3 gives 8 kW on the extract
                    ' side.
                    obj_wtw_b.kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop + obj_wtw_a.kw)
                    obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    ' Same label mapping as index 6: the evaporator on Lbl_unit2b_kw and the
                    ' condenser on lbl_Unit7b_kw.
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                Else
                    ' With the heat pump off, 7b equals 7a.
                    obj_wtw_a.kw = 0
                    obj_wtw_b.kw = 0
                    obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    lbl_Unit7b_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                End If

                'bereken unit7b
                With obj_munit7b
                    ' 7b takes 7a's moisture in both branches below.
                    .abs_vocht = obj_munit7a.abs_vocht
                    If obj_munit2a.temp > obj_munit2b.temp Then
                        ' Example: 7a at 13 'C plus 8 kW over qm_toev 2 gives 7b 17 'C.
                        .temp = obj_munit7a.temp + obj_wtw_b.kw / qm_toev
                    Else
                        .temp = obj_munit7a.temp
                    End If
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_munit3b.luchtdruk
                    ' 7b takes 3b's pressure like 7a.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
            ' Index 8 has two exchangers. The first uses wtw_rendement_1 between outdoor air 1a
            ' and 2b, giving 2a and 3b. The second uses wtw_rendement_2 between 3b and unit5's
            ' outlet 5b, giving 4b and 8.
            Case 8 'evmelor
                ' Index 8 shows the evmelor diagram and hides warmtepomp_3 along with the
                ' exchanger diagrams.
                twincoil.Visible = False
                kruisstroomwisselaar.Visible = False
                warmtewiel.Visible = False
                warmtepomp.Visible = False
                sellero.Visible = False
                warmtepomp_3.Visible = False
                evmelor.Visible = True
                temperatuurrendement.Text = ""
                Vochtrendement.Text = ""
                Enthalpierendement.Text = ""
                'warmtewinst
                warmtewinst_voelbaar.Text = ""
                warmtewinst_latent.Text = ""
                warmtewinst_totaal.Text = ""

                'Bereken unit1a
                With obj_munit1a
                    ' There is no recirculation here: 1a is outdoor air as it is.
                    .temp = obj_buiten.temp
                    ' 1a copies the outdoor temperature and moisture, and the call derives its
                    ' relative humidity.
                    .abs_vocht = obj_buiten.abs_vocht
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' 1a's dew point is the restart point for 2a's saturation routine below.
                obj_munit1a.dauwpunt = dp

                ' 2b is only recomputed further down, so the previous tick's value is used here.
                delta_t = obj_munit2b.temp - obj_munit1a.temp

                'bereken unit2a
                If delta_t = 0 Or wtw_rendement_1 = 0 Then
                    ' With no exchange in the first exchanger, 2a is outdoor air.
                    obj_munit2a.temp = obj_munit1a.temp
                    ' 3b takes the previous tick's 2b temperature. Its moisture is set in the 3b
                    ' block after the heat pump step.
                    obj_munit3b.temp = obj_munit2b.temp
                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                Else
                    ' Same exchanger formula, with 2b from the previous tick as the warm side.
                    ' Example: 2b at 20 'C, 1a at 0 'C and 50 give 2a 10 'C and 3b 10 'C.
                    obj_munit2a.temp = (obj_munit2b.temp - obj_munit1a.temp) * (wtw_rendement_1 / 100) + obj_munit1a.temp   ''munit2
                    obj_munit3b.temp = obj_munit2b.temp - (obj_munit2b.temp - obj_munit1a.temp) * (wtw_rendement_1 / 100)  ''munit3 

                    With obj_munit3b
                        ' For the balance below, 3b is computed with the previous tick's 2b
                        ' moisture.
                        .abs_vocht = obj_munit2b.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    With obj_munit2a
                        .abs_vocht = obj_munit1a.abs_vocht
                        .ntb = 0
                        .rel_vocht = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With


                    ' The supply outlet is restarted at 1a's dew point only if it came out at or
                    ' over saturation.
                    If obj_munit2a.rel_vocht >= 1 Then
                        With obj_dauwpunt
                            .temp = obj_munit1a.dauwpunt
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        With obj_munit2a
                            .temp = obj_dauwpunt.temp
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' over is the gain from 1a to 2a minus the loss from 2b to 3b, per kg.
                    over = obj_munit3b.enthalpie - obj_munit2b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    ' Up to 200 steps of 0.1 K, as in the other balance loops.
                    tel = 200
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit2a
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        over = obj_munit3b.enthalpie - obj_munit2b.enthalpie - (obj_munit1a.enthalpie - obj_munit2a.enthalpie)
                    End While
                End If

                'bereken unit2b
                With obj_munit2b
                    ' 2b keeps 2a's moisture in both branches of the test below.
                    .abs_vocht = obj_munit2a.abs_vocht
                    ' 2b is held at waarde the same way as in index 6, based on the previous
                    ' tick's 2b.
                    If obj_munit2b.temp >= obj_wtw_a.waarde Then
                        .temp = obj_wtw_a.waarde
                    Else
                        .temp = obj_munit2a.temp
                    End If
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    ' This clamp also triggers at exactly 1.
                    If .rel_vocht >= 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

                'bereken wtw-a
                If obj_munit2a.temp > obj_munit2b.temp Then
                    'bereken de koelcapaciteit unit_2a
                    obj_wtw_a.kw = qm_toev * (obj_munit2b.enthalpie - obj_munit2a.enthalpie)
                    ' The condenser duty is made positive as in indexes 6 and 7.
                    obj_wtw_b.kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop + obj_wtw_a.kw)
                    obj_wtw_b.e_kw = Math.Abs(obj_wtw_a.kw / obj_wtw_b.cop)
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    ' Here the condenser goes to Lbl_unit_kw. Lbl_unit_t1 is set from str_t1,
                    ' which this handler does not change.
                    Lbl_unit_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                    Lbl_unit_t1.Text = str_t1
                Else
                    ' With 2a not warmer than 2b, all three duties are 0.
                    obj_wtw_a.kw = 0
                    obj_wtw_b.kw = 0
                    obj_wtw_b.e_kw = 0
                    lbl_e_input2.Text = "E_Input : " & Math.Round(obj_wtw_b.e_kw, 1) & " Kw"
                    Lbl_unit2b_kw.Text = Math.Round(obj_wtw_a.kw, 1) & " kW"
                    Lbl_unit_kw.Text = Math.Round(obj_wtw_b.kw, 1) & " kW"
                    Lbl_unit_t1.Text = str_t1
                End If

                'bereken unit3b
                With obj_munit3b
                    ' 3b keeps its exchanger temperature and takes 2b's moisture, since this side
                    ' is only cooled.
                    .abs_vocht = obj_munit2b.abs_vocht
                    ' ntb and rel_vocht are cleared, so 3b's exchanger temperature and 2b's
                    ' moisture are the inputs.
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        ' The arguments are written out in full but name the same fields as the
                        ' short form.
                        .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                    End If
                End With
                'bereken unit5
                Select Case Cbo_unit5.SelectedIndex
                    Case 0  'verwarm op constante temperatuur
                        With obj_munit5b
                            .abs_vocht = obj_munit6a.abs_vocht
                            ' Unit5 here reads 6a, so in index 8 it treats the extract air before
                            ' the second exchanger. Example: 6a at 22 'C and waarde 4 give 26 'C.
                            .temp = obj_munit6a.temp + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 1  'verwarm op constante temperatuur
                        With obj_munit5b
                            .abs_vocht = obj_munit6a.abs_vocht
                            ' Same calculation as case 0.
                            .temp = obj_munit6a.temp + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With

                    Case 2  'bevochtig op constante verdrampingswarmte
                        With obj_munit5b
                            .temp = obj_munit6a.temp
                            ' waarde is added to 6a's moisture at 6a's temperature.
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit5b.rel_vocht > 1 Then
                            With obj_munit5b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    Case 3 'bevochtig op constante verdamperwaarmte
                        With obj_munit6a
                            ' 6a is recalculated so that its dew point and enthalpy are current
                            ' for the solve below.
                            .rel_vocht = 0
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            .dauwpunt = dp
                        End With
                        ' The extract air's dew point becomes the floor for 5b in this case.
                        dauwpunt_aanvoerlucht = dp
                        With obj_munit5b
                            .temp = obj_munit6a.temp
                            .abs_vocht = obj_munit6a.abs_vocht + obj_munit5b.waarde
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With

                        If obj_munit5b.temp > 0 Then
                            If obj_munit5b.waarde > 0 And obj_munit6a.rel_vocht < 1 Then
                                ' Same constant-enthalpy solve, starting from 6a.
                                unit_5_nieuw_temp = (obj_munit6a.enthalpie - obj_munit5b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit5b.abs_vocht / 1000 * 1.864)
                                If unit_5_nieuw_temp > 0 Then
                                    obj_munit5b.temp = unit_5_nieuw_temp
                                Else
                                    obj_munit5b.temp = 0
                                End If

                                'bereken unit5b
                                With obj_munit5b
                                    .ntb = 0
                                    .rel_vocht = 0
                                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                                End With
                            Else
                                ' 5b already holds 6a's temperature.
                                obj_munit5b.temp = obj_munit6a.temp
                            End If
                        End If
                        With obj_munit5b
                            If .rel_vocht > 1 Then
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                        With obj_munit5b
                            ' 5b may not end below 6a's dew point.
                            If .temp < dauwpunt_aanvoerlucht Then
                                .temp = dauwpunt_aanvoerlucht
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End If
                        End With
                    Case 4 'bevochtig met stoom
                        With obj_munit5b
                            .temp = obj_munit6a.temp
                            .rel_vocht = obj_munit6a.rel_vocht
                            .abs_vocht = obj_munit6a.abs_vocht
                            .enthalpie = obj_munit6a.enthalpie
                            ' The steam case again adds waarde to the pressure.
                            .luchtdruk = obj_munit6a.luchtdruk + obj_munit5b.waarde
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                        End With
                        If obj_munit5b.rel_vocht > 1 Then
                            With obj_munit5b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                    Case 5  'ondakoeling  
                        With obj_munit5a
                            ' 5a's temperature, not set in this handler, is the evaporator outlet
                            ' temperature.
                            .abs_vocht = obj_munit6a.abs_vocht
                            .luchtdruk = obj_munit6a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit5a.rel_vocht > 0.99 Then
                            With obj_munit5a
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If

                        ' The evaporator only counts as running when 6a is warmer than 5a.
                        If obj_munit6a.temp > obj_munit5a.temp Then
                            obj_munit5a.kw = qm_toev * (obj_munit5a.enthalpie - obj_munit6a.enthalpie)  'warmteverlies per kw
                            obj_munit5b.e_kw = Math.Abs(obj_munit5a.kw / obj_munit5b.cop) 'warmteverlies per kw
                            obj_munit5b.kw = Math.Abs(obj_munit5a.kw / obj_munit5b.cop + obj_munit5a.kw)
                        Else
                            obj_munit5a.kw = 0
                            obj_munit5b.e_kw = 0
                            obj_munit5b.kw = 0
                        End If
                        ' These labels are set on each tick this case runs.
                        lbl_unit5_verdamper.Text = Math.Round(obj_munit5a.kw, 1) & " Kw"
                        lbl_unit5_condensor.Text = Math.Round(obj_munit5b.kw, 1) & " Kw"
                        lbl_unit5_e_input.Text = "< E_Input : " & Math.Round(obj_munit5b.e_kw, 1) & " Kw"

                        'Bereken unit5b na koeling
                        With obj_munit5b
                            If obj_munit6a.temp > obj_munit5a.temp Then
                                ' The condenser heat is added to 6a's temperature, as for unit4 in
                                ' index 7.
                                .temp = obj_munit6a.temp + obj_munit5b.kw / qm_toev
                            Else
                                .temp = obj_munit6a.temp
                            End If
                            ' 5b takes 5a's moisture, so the condensate removed stays removed.
                            .abs_vocht = obj_munit5a.abs_vocht
                            .luchtdruk = obj_munit5a.luchtdruk
                            .ntb = 0
                            .rel_vocht = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        If obj_munit5b.rel_vocht > 0.99 Then
                            With obj_munit5b
                                .abs_vocht = 0
                                .rel_vocht = 1
                                .ntb = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        End If
                    Case 6 'bevochtig met waterinsperingt   
                        With obj_munit5b
                            ' No berekening call follows, so 5b's dew point is not refreshed in
                            ' this case.
                            .temp = obj_munit6a.temp
                            .rel_vocht = obj_munit6a.rel_vocht
                            .abs_vocht = obj_munit6a.abs_vocht
                            .enthalpie = obj_munit6a.enthalpie
                            .luchtdruk = obj_munit6a.luchtdruk
                        End With
                End Select

                'bereken unit3b    
                With obj_munit3b
                    ' dp right after this call gives 3b's dew point, which the saturation check
                    ' for 4b below uses.
                    .rel_vocht = 0
                    ' ntb and rel_vocht are cleared, so 3b's temperature and moisture set above
                    ' are the inputs.
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' 3b's dew point, read right after its own calculation, is the restart point for
                ' 4b.
                obj_munit3b.dauwpunt = dp

                'bereken tweede warmtewisselaar
                delta_t = obj_munit5b.temp - obj_munit3b.temp
                ' Example: 5b at 30 'C, 3b at 10 'C and 60 give 4b 22 'C and 8 18 'C.
                If delta_t = 0 Or wtw_rendement_2 = 0 Then
                    ' With no exchange in the second exchanger, 4b takes 3b's temperature.
                    obj_munit4b.temp = obj_munit3b.temp
                    ' 8 takes 5b's temperature. 4b and 8 are both recalculated with moisture
                    ' further down.
                    obj_munit8.temp = obj_munit5b.temp
                Else
                    ' Same exchanger formula, with 5b as the warm side and 3b as the cold side.
                    obj_munit4b.temp = (obj_munit5b.temp - obj_munit3b.temp) * (wtw_rendement_2 / 100) + obj_munit3b.temp   ''munit4
                    obj_munit8.temp = obj_munit5b.temp - (obj_munit5b.temp - obj_munit3b.temp) * (wtw_rendement_2 / 100)  ''munit8 
                End If

                'bereken unit5b
                With obj_munit5b
                    ' 5b keeps its temperature and rel_vocht; abs_vocht is derived again from
                    ' them.
                    .abs_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 5b's pressure is set to the outdoor pressure here, replacing the pressure
                    ' the unit5 step gave it.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                ' 5b's dew point, read here, is the restart point for 8 below.
                obj_munit5b.dauwpunt = dp

                'bereken unit8
                With obj_munit8
                    ' 8 takes 5b's moisture at the exchanger temperature.
                    .abs_vocht = obj_munit5b.abs_vocht
                    .ntb = 0
                    .rel_vocht = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                ' If 8 ends above saturation it is moved onto the saturation line. It is tested
                ' again below for the balance routine.
                If obj_munit8.rel_vocht > 1 Then
                    With obj_munit8
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                End If

                'bereken unit3b
                With obj_munit3b
                    .rel_vocht = 0
                    .ntb = 0
                    .luchtdruk = obj_buiten.luchtdruk
                    ' 3b's fields have not changed since its last call, so this call leaves the
                    ' state as it was. It is needed because the calls on 5b and 8 have changed dp
                    ' in the meantime, and this sets dp from 3b again.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    If .rel_vocht > 1 Then
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
                ' dp is read right after 3b's berekening call and is used below as 4b's restart
                ' point.
                obj_munit3b.dauwpunt = dp

                'bereken unit4b
                With obj_munit4b
                    .ntb = 0
                    .rel_vocht = 0
                    ' 4b takes 3b's moisture at the exchanger temperature.
                    .abs_vocht = obj_munit3b.abs_vocht
                    .luchtdruk = obj_buiten.luchtdruk
                    ' This call gives 4b the relative humidity that decides whether the saturation
                    ' routine below runs.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With

                ' This is the same saturation and balance routine as for a single exchanger,
                ' applied to the second one.
                If obj_munit4b.rel_vocht >= 1 Then
                    With obj_dauwpunt
                        ' 3b's dew point was stored just above.
                        .temp = obj_munit3b.dauwpunt
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    With obj_munit4b
                        .temp = obj_dauwpunt.temp
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    ' over is the gain from 3b to 4b minus the loss from 5b to 8, per kg.
                    over = obj_munit8.enthalpie - obj_munit5b.enthalpie - (obj_munit3b.enthalpie - obj_munit4b.enthalpie)
                    ' Up to 200 steps of 0.1 K.
                    tel = 200
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit4b
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        over = obj_munit8.enthalpie - obj_munit5b.enthalpie - (obj_munit3b.enthalpie - obj_munit4b.enthalpie)
                    End While
                End If

                'bereken unit8
                If obj_munit8.rel_vocht >= 1 Then
                    With obj_dauwpunt
                        ' 5b's dew point was stored right after 5b's recalculation above.
                        .temp = obj_munit5b.dauwpunt
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    With obj_munit8
                        .temp = obj_dauwpunt.temp
                        .abs_vocht = 0
                        .ntb = 0
                        .rel_vocht = 1
                        .luchtdruk = obj_buiten.luchtdruk
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    ' This is the same quantity as the balance above, written from the other side;
                    ' lowering 8 reduces it.
                    over = obj_munit4b.enthalpie - obj_munit3b.enthalpie - (obj_munit5b.enthalpie - obj_munit8.enthalpie)
                    ' tel is reset, so this loop has its own 200 steps.
                    tel = 200
                    While Not (tel = 0 Or over < (0.1))
                        tel = tel - 1
                        With obj_munit8
                            .temp = .temp - 0.1
                            .abs_vocht = 0
                            .ntb = 0
                            .rel_vocht = 1
                            .luchtdruk = obj_buiten.luchtdruk
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                        over = obj_munit4b.enthalpie - obj_munit3b.enthalpie - (obj_munit5b.enthalpie - obj_munit8.enthalpie)
                    End While
                End If

        End Select

        ' Indexes 6, 7 and 8 are excluded because their cases set the unit states themselves; for
        ' index 6, unit4 and unit5 are not recomputed in this handler. Unit3 reads 2b, unit4 reads
        ' 3b and unit5 reads 4b, so these three blocks must stay in this order.
        If Cbo_wtw_k.SelectedIndex <> 6 And Cbo_wtw_k.SelectedIndex <> 7 And Cbo_wtw_k.SelectedIndex <> 8 Then
            ' Unit3 reads 2b, the supply after the exchanger or heat pump.
            Select Case Cbo_unit3.SelectedIndex
                Case 0  'verwarm op constante temperatuur
                    With obj_munit3b
                        .abs_vocht = obj_munit2b.abs_vocht
                        ' Example: 2b at 18 'C and waarde 4 give 3b 22 'C at 2b's moisture.
                        .temp = obj_munit2b.temp + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 1  'verwarm op constante temperatuur
                    With obj_munit3b
                        .abs_vocht = obj_munit2b.abs_vocht
                        ' Same calculation as case 0.
                        .temp = obj_munit2b.temp + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 2  'bevochtig op constante verdrampingswarmte
                    With obj_munit3b
                        .temp = obj_munit2b.temp
                        ' waarde is added to 2b's moisture in g/kg at 2b's temperature.
                        .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    If obj_munit3b.rel_vocht > 1 Then
                        With obj_munit3b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If
                Case 3 'bevochtig op constante verdamperwaarmte
                    With obj_munit2b
                        .rel_vocht = 0
                        .ntb = 0
                        ' 2b is recalculated so that its enthalpy and dew point are current before
                        ' the solve.
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        .dauwpunt = dp
                    End With
                    ' 2b's dew point becomes the floor for 3b here.
                    dauwpunt_aanvoerlucht = dp
                    With obj_munit3b
                        .temp = obj_munit2b.temp
                        .abs_vocht = obj_munit2b.abs_vocht + obj_munit3b.waarde
                        .luchtdruk = obj_munit2b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    If obj_munit3b.temp > 0 Then
                        If obj_munit3b.waarde > 0 And obj_munit2b.rel_vocht < 1 Then
                            ' Same constant-enthalpy solve as in the heat-pump cases, starting
                            ' from 2b.
                            unit_3_nieuw_temp = (obj_munit2b.enthalpie - obj_munit3b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit3b.abs_vocht / 1000 * 1.864)
                            If unit_3_nieuw_temp > 0 Then
                                obj_munit3b.temp = unit_3_nieuw_temp
                            Else
                                obj_munit3b.temp = 0
                            End If

                            'bereken unit3b
                            With obj_munit3b
                                .ntb = 0
                                .rel_vocht = 0
                                .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                            End With
                        Else
                            ' 3b already holds 2b's temperature, so no recalculation follows.
                            obj_munit3b.temp = obj_munit2b.temp
                        End If
                    End If
                    With obj_munit3b
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                    With obj_munit3b
                        ' 3b may not end below 2b's dew point.
                        If .temp < dauwpunt_aanvoerlucht Then
                            .temp = dauwpunt_aanvoerlucht
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                Case 4 'bevochtig met stoom
                    With obj_munit3b
                        .temp = obj_munit2b.temp
                        .rel_vocht = obj_munit2b.rel_vocht
                        .abs_vocht = obj_munit2b.abs_vocht
                        .enthalpie = obj_munit2b.enthalpie
                        ' The steam case adds waarde to the pressure rather than to the moisture.
                        .luchtdruk = obj_munit2b.luchtdruk + obj_munit3b.waarde
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(obj_munit3b.luchtdruk, obj_munit3b.temp, obj_munit3b.rel_vocht, obj_munit3b.abs_vocht, obj_munit3b.ntb, obj_munit3b.enthalpie)
                    End With
                    If obj_munit3b.rel_vocht > 1 Then
                        With obj_munit3b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                Case 5  'ondakoeling  
                    With obj_munit3a
                        ' 3a's temperature, not set in this handler, acts as the evaporator outlet
                        ' temperature.
                        .abs_vocht = obj_munit2b.abs_vocht
                        .luchtdruk = obj_munit2b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    ' 3a counts as saturated above 0.99 here.
                    If obj_munit3a.rel_vocht > 0.99 Then
                        With obj_munit3a
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' The evaporator only counts as running when it cools 2b.
                    If obj_munit2b.temp > obj_munit3a.temp Then
                        ' Example: qm_toev 2.5 and an enthalpy drop of 4 kJ/kg give -10 kW.
                        obj_munit3a.kw = qm_toev * (obj_munit3a.enthalpie - obj_munit2b.enthalpie)  'warmteverlies per kw
                        obj_munit3b.e_kw = Math.Abs(obj_munit3a.kw / obj_munit3b.cop) 'warmteverlies per kw
                        ' Condenser equals the absolute evaporator duty plus the compressor input.
                        ' With a negative duty and a positive cop this matches the form used in
                        ' the cases above. Example: -10 with cop 4 gives 12.5.
                        obj_munit3b.kw = Math.Abs(obj_munit3a.kw) + obj_munit3b.e_kw  'warmteverlies per kw
                    Else
                        obj_munit3a.kw = 0
                        obj_munit3b.e_kw = 0
                        obj_munit3b.kw = 0
                    End If
                    ' In this block the condenser label is set before the evaporator label. The
                    ' order has no effect on the values.
                    lbl_unit3_condensor.Text = Math.Round(obj_munit3b.kw, 1) & " Kw"
                    lbl_unit3_verdamper.Text = Math.Round(obj_munit3a.kw, 1) & " Kw"
                    lbl_unit3_e_input.Text = "< E_Input : " & Math.Round(obj_munit3b.e_kw, 1) & " Kw"
                    'Bereken unit3b na koeling
                    With obj_munit3b
                        If obj_munit2b.temp > obj_munit3a.temp Then
                            ' Here the condenser heat is added to 3a, the evaporator outlet.
                            ' Example: 3a at 12 'C plus 12.5 kW over qm_toev 2.5 gives 17 'C.
                            .temp = obj_munit3a.temp + obj_munit3b.kw / qm_toev
                        Else
                            ' With the evaporator off, 3b keeps 2b's temperature.
                            .temp = obj_munit2b.temp
                        End If
                        ' 3b's moisture is 3a's, so condensate removed in the evaporator stays
                        ' removed.
                        .abs_vocht = obj_munit3a.abs_vocht
                        .luchtdruk = obj_munit3a.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    If obj_munit3b.rel_vocht > 0.99 Then
                        With obj_munit3b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If
                Case 6 'bevochtig met waterinsperingt   
                    With obj_munit3b
                        ' No berekening call follows, so 3b's dew point is not refreshed in this
                        ' case.
                        .temp = obj_munit2b.temp
                        .rel_vocht = obj_munit2b.rel_vocht
                        .abs_vocht = obj_munit2b.abs_vocht
                        .enthalpie = obj_munit2b.enthalpie
                        .luchtdruk = obj_munit2b.luchtdruk
                    End With
            End Select
        End If


        If Cbo_wtw_k.SelectedIndex <> 6 And Cbo_wtw_k.SelectedIndex <> 7 And Cbo_wtw_k.SelectedIndex <> 8 Then
            ' Unit4 reads 3b, the output of the unit3 block above.
            Select Case Cbo_unit4.SelectedIndex

                Case 0  'verwarm op constante temperatuur
                    ' The non-cooling modes clear 4a's rel_vocht. In this block, only the cooling
                    ' mode calculates 4a.
                    obj_munit4a.rel_vocht = 0
                    With obj_munit4b
                        .abs_vocht = obj_munit3b.abs_vocht
                        ' Example: 3b at 22 'C and waarde 3 give 4b 25 'C.
                        .temp = obj_munit3b.temp + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 1  'verwarm op constante temperatuur
                    ' Same as case 0, including the clearing of 4a.
                    obj_munit4a.rel_vocht = 0
                    With obj_munit4b
                        .abs_vocht = obj_munit3b.abs_vocht
                        .temp = obj_munit3b.temp + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 2  'bevochtig op constante verdrampingswarmte
                    obj_munit4a.rel_vocht = 0
                    With obj_munit4b
                        .temp = obj_munit3b.temp
                        ' waarde is added to 3b's moisture at 3b's temperature.
                        .abs_vocht = obj_munit3b.abs_vocht + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                Case 3 'bevochtig op constante verdamperwaarmte
                    obj_munit4a.rel_vocht = 0
                    ' 3b is recalculated with rel_vocht cleared, so its dew point and enthalpy are
                    ' current before 4b uses them.
                    With obj_munit3b
                        .rel_vocht = 0
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        .dauwpunt = dp
                    End With
                    ' 3b's dew point becomes the floor for 4b here.
                    dauwpunt_aanvoerlucht = dp
                    With obj_munit4b
                        .temp = obj_munit3b.temp
                        .abs_vocht = obj_munit3b.abs_vocht + obj_munit4b.waarde
                        .luchtdruk = obj_munit3b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    If obj_munit4b.temp > 0 Then
                        ' 3b's rel_vocht was just recalculated above, so this check sees its
                        ' current value.
                        If obj_munit4b.waarde > 0 And obj_munit3b.rel_vocht < 1 Then
                            ' Same constant-enthalpy solve, starting from 3b.
                            unit_4_nieuw_temp = (obj_munit3b.enthalpie - obj_munit4b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit4b.abs_vocht / 1000 * 1.864)
                            If unit_4_nieuw_temp > 0 Then
                                obj_munit4b.temp = unit_4_nieuw_temp
                            Else
                                obj_munit4b.temp = 0
                            End If
                            obj_munit4b.ntb = 0
                            obj_munit4b.rel_vocht = 0
                            ' abs_vocht still holds the added moisture, so rel_vocht is derived at
                            ' the solved temperature.
                            obj_munit4b.berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                        Else
                            ' 4b already holds 3b's temperature.
                            obj_munit4b.temp = obj_munit3b.temp
                        End If
                    End If
                    With obj_munit4b
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                    With obj_munit4b
                        ' 4b may not end below 3b's dew point.
                        If .temp < dauwpunt_aanvoerlucht Then
                            .temp = dauwpunt_aanvoerlucht
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                Case 4 'bevochtig met stoom
                    obj_munit4a.rel_vocht = 0
                    With obj_munit4b
                        .temp = obj_munit3b.temp
                        .rel_vocht = obj_munit3b.rel_vocht
                        .abs_vocht = obj_munit3b.abs_vocht
                        .enthalpie = obj_munit3b.enthalpie
                        ' The steam case adds waarde to 3b's pressure.
                        .luchtdruk = obj_munit3b.luchtdruk + obj_munit4b.waarde
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(obj_munit4b.luchtdruk, obj_munit4b.temp, obj_munit4b.rel_vocht, obj_munit4b.abs_vocht, obj_munit4b.ntb, obj_munit4b.enthalpie)
                    End With
                    If obj_munit4b.rel_vocht > 1 Then
                        With obj_munit4b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                Case 5  'ondakoeling  
                    With obj_munit4a
                        ' 4a's temperature, not set in this handler, is the evaporator outlet
                        ' temperature. Its moisture is 3b's.
                        .abs_vocht = obj_munit3b.abs_vocht
                        .luchtdruk = obj_munit3b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    ' In this block 4a's clamp triggers above 1, not above 0.99 as in unit3's
                    ' cooling cases.
                    If obj_munit4a.rel_vocht > 1 Then
                        With obj_munit4a
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' The evaporator only counts as running when 3b is warmer than 4a.
                    If obj_munit3b.temp > obj_munit4a.temp Then
                        obj_munit4a.kw = qm_toev * (obj_munit4a.enthalpie - obj_munit3b.enthalpie)  'warmteverlies per kw
                        obj_munit4b.e_kw = Math.Abs(obj_munit4a.kw / obj_munit4b.cop) 'warmteverlies per kw
                        ' Example: -10 kW with cop 4 gives 12.5 kW.
                        obj_munit4b.kw = Math.Abs(obj_munit4a.kw) + obj_munit4b.e_kw  'warmteverlies per kw
                    Else
                        obj_munit4a.kw = 0
                        obj_munit4b.e_kw = 0
                        obj_munit4b.kw = 0
                    End If
                    ' These labels are set on each tick this case runs.
                    lbl_unit4_condensor.Text = Math.Round(obj_munit4b.kw, 1) & " Kw"
                    lbl_unit4_verdamper.Text = Math.Round(obj_munit4a.kw, 1) & " Kw"
                    lbl_unit4_e_input.Text = "< E_Input : " & Math.Round(obj_munit4b.e_kw, 1) & " Kw"

                    'Bereken unit4b na koeling
                    With obj_munit4b
                        If obj_munit3b.temp > obj_munit4a.temp Then
                            ' The condenser heat is added to 4a, the evaporator outlet, as for
                            ' unit3 in this block.
                            .temp = obj_munit4a.temp + obj_munit4b.kw / qm_toev
                        Else
                            .temp = obj_munit3b.temp
                        End If
                        ' 4b's moisture is 4a's.
                        .abs_vocht = obj_munit4a.abs_vocht
                        .luchtdruk = obj_munit4a.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    If obj_munit4b.rel_vocht > 1 Then
                        With obj_munit4b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If
                Case 6 'bevochtig met waterinsperingt   
                    With obj_munit4b
                        ' No berekening call follows, so 4b's dew point is not refreshed here.
                        .temp = obj_munit3b.temp
                        .rel_vocht = obj_munit3b.rel_vocht
                        .abs_vocht = obj_munit3b.abs_vocht
                        .enthalpie = obj_munit3b.enthalpie
                        .luchtdruk = obj_munit3b.luchtdruk
                    End With
            End Select
        End If

        If Cbo_wtw_k.SelectedIndex <> 6 And Cbo_wtw_k.SelectedIndex <> 7 And Cbo_wtw_k.SelectedIndex <> 8 Then
            ' Unit5 reads 4b, the output of the unit4 block above.
            Select Case Cbo_unit5.SelectedIndex

                Case 0  'verwarm op constante temperatuur
                    ' 5a is cleared in the non-cooling cases, in the same way as 4a in the unit4
                    ' block.
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .abs_vocht = obj_munit4b.abs_vocht
                        ' Example: 4b at 25 'C and waarde 2 give 5b 27 'C.
                        .temp = obj_munit4b.temp + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 1  'verwarm op constante temperatuur
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .abs_vocht = obj_munit4b.abs_vocht
                        .temp = obj_munit4b.temp + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With

                Case 2  'bevochtig op constante verdrampingswarmte
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .temp = obj_munit4b.temp
                        ' waarde is added to 4b's moisture at 4b's temperature.
                        .abs_vocht = obj_munit4b.abs_vocht + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                Case 3 'bevochtig op constante verdamperwaarmte
                    obj_munit5a.rel_vocht = 0
                    ' 4b is recalculated so that its dew point and enthalpy are current before 5b
                    ' uses them.
                    With obj_munit4b
                        .rel_vocht = 0
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        .dauwpunt = dp
                    End With
                    ' 4b's dew point becomes the floor for 5b here.
                    dauwpunt_aanvoerlucht = dp
                    With obj_munit5b
                        .temp = obj_munit4b.temp
                        .abs_vocht = obj_munit4b.abs_vocht + obj_munit5b.waarde
                        .luchtdruk = obj_munit4b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With

                    If obj_munit5b.temp > 0 Then
                        If obj_munit5b.waarde > 0 And obj_munit4b.rel_vocht < 1 Then
                            ' Same constant-enthalpy solve, starting from 4b.
                            unit_5_nieuw_temp = (obj_munit4b.enthalpie - obj_munit5b.abs_vocht / 1000 * 2500.6) / (1.006 + obj_munit5b.abs_vocht / 1000 * 1.864)
                            If unit_5_nieuw_temp > 0 Then
                                obj_munit5b.temp = unit_5_nieuw_temp
                            Else
                                obj_munit5b.temp = 0
                            End If
                            obj_munit5b.ntb = 0
                            obj_munit5b.rel_vocht = 0
                            obj_munit5b.berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                        Else
                            ' 5b already holds 4b's temperature.
                            obj_munit5b.temp = obj_munit4b.temp
                        End If
                    End If
                    With obj_munit5b
                        If .rel_vocht > 1 Then
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                    With obj_munit5b
                        ' 5b may not end below 4b's dew point.
                        If .temp < dauwpunt_aanvoerlucht Then
                            .temp = dauwpunt_aanvoerlucht
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End If
                    End With
                Case 4 'bevochtig met stoom
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .temp = obj_munit4b.temp
                        .rel_vocht = obj_munit4b.rel_vocht
                        .abs_vocht = obj_munit4b.abs_vocht
                        .enthalpie = obj_munit4b.enthalpie
                        ' The steam case adds waarde to 4b's pressure.
                        .luchtdruk = obj_munit4b.luchtdruk + obj_munit5b.waarde
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(obj_munit5b.luchtdruk, obj_munit5b.temp, obj_munit5b.rel_vocht, obj_munit5b.abs_vocht, obj_munit5b.ntb, obj_munit5b.enthalpie)
                    End With
                    If obj_munit5b.rel_vocht > 1 Then
                        With obj_munit5b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                Case 5  'ondakoeling  
                    With obj_munit5a
                        ' 5a's temperature, not set in this handler, is the evaporator outlet
                        ' temperature. Its moisture is 4b's.
                        .abs_vocht = obj_munit4b.abs_vocht
                        .luchtdruk = obj_munit4b.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    ' 5a's clamp triggers above 1 here, as for 4a in the unit4 block.
                    If obj_munit5a.rel_vocht > 1 Then
                        With obj_munit5a
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If

                    ' The evaporator only counts as running when 4b is warmer than 5a.
                    If obj_munit4b.temp > obj_munit5a.temp Then
                        obj_munit5a.kw = qm_toev * (obj_munit5a.enthalpie - obj_munit4b.enthalpie)  'warmteverlies per kw
                        obj_munit5b.e_kw = Math.Abs(obj_munit5a.kw / obj_munit5b.cop) 'warmteverlies per kw
                        ' The condenser duty is the absolute evaporator duty plus the compressor
                        ' input.
                        obj_munit5b.kw = Math.Abs(obj_munit5a.kw) + obj_munit5b.e_kw  'warmteverlies per kw
                    Else
                        obj_munit5a.kw = 0
                        obj_munit5b.e_kw = 0
                        obj_munit5b.kw = 0
                    End If
                    ' These labels are set on each tick this case runs.
                    lbl_unit5_condensor.Text = Math.Round(obj_munit5b.kw, 1) & " Kw"
                    lbl_unit5_verdamper.Text = Math.Round(obj_munit5a.kw, 1) & " Kw"
                    lbl_unit5_e_input.Text = "< E_Input : " & Math.Round(obj_munit5b.e_kw, 1) & " Kw"

                    'Bereken unit5b na koeling
                    With obj_munit5b
                        If obj_munit4b.temp > obj_munit5a.temp Then
                            ' The condenser heat is added to 5a, the evaporator outlet.
                            .temp = obj_munit5a.temp + obj_munit5b.kw / qm_toev
                        Else
                            .temp = obj_munit4b.temp
                        End If
                        ' 5b's moisture is 5a's.
                        .abs_vocht = obj_munit5a.abs_vocht
                        .luchtdruk = obj_munit5a.luchtdruk
                        .ntb = 0
                        .rel_vocht = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End With
                    If obj_munit5b.rel_vocht > 1 Then
                        With obj_munit5b
                            .abs_vocht = 0
                            .rel_vocht = 1
                            .ntb = 0
                            .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                        End With
                    End If
                Case 6 'bevochtig met waterinsperingt   
                    ' 5b copies 4b's state without a berekening call.
                    obj_munit5a.rel_vocht = 0
                    With obj_munit5b
                        .temp = obj_munit4b.temp
                        .rel_vocht = obj_munit4b.rel_vocht
                        .abs_vocht = obj_munit4b.abs_vocht
                        .enthalpie = obj_munit4b.enthalpie
                        .luchtdruk = obj_munit4b.luchtdruk
                    End With
            End Select
        End If

        'bereken munit8
        If Cbo_wtw_k.SelectedIndex <> 8 Then
            ' Except for index 8, which calculates unit8 itself, 8 mirrors 7b's temperature,
            ' humidity and enthalpy. luchtdruk is not copied.
            obj_munit8.temp = obj_munit7b.temp
            ' rel_vocht is copied as well, so 8 also carries 7b's clamped value when 7b was
            ' saturated.
            obj_munit8.rel_vocht = obj_munit7b.rel_vocht
            obj_munit8.abs_vocht = obj_munit7b.abs_vocht
            obj_munit8.enthalpie = obj_munit7b.enthalpie
        End If
        ' The labels below show the final states of this pass, after every case and unit block has
        ' run.
        Lbl_unit1a_T.Text = Math.Round(obj_munit1a.temp, 1) & " 'C"
        ' Rounding to 3 decimals before multiplying by 100 shows percent with one decimal, so
        ' 0.5234 becomes 52.3 %. Units 6a to 8 round to 2 decimals and show whole percent.
        Lbl_unit1a_rv.Text = Math.Round(obj_munit1a.rel_vocht, 3) * 100 & " %"
        ' Moisture is shown in g/kg with one decimal.
        Lbl_unit1a_abs.Text = Math.Round(obj_munit1a.abs_vocht, 1) & " g/kg"
        Lbl_unit1a_ekj.Text = Math.Round(obj_munit1a.enthalpie, 2) & " kJ"
        ' Pressure is shown rounded to whole millibar.
        Lbl_unit1a_ld.Text = Math.Round(obj_munit1a.luchtdruk, 0) & " mB"

        ' 1b has no pressure label. In this handler only index 5 sets its temperature.
        Lbl_unit1b_T.Text = Math.Round(obj_munit1b.temp, 1) & " 'C"
        Lbl_unit1b_rv.Text = Math.Round(obj_munit1b.rel_vocht, 3) * 100 & " %"
        Lbl_unit1b_abs.Text = Math.Round(obj_munit1b.abs_vocht, 1) & " g/kg"
        Lbl_unit1b_ekj.Text = Math.Round(obj_munit1b.enthalpie, 2) & " kJ"

        ' 2a is only computed by indexes 5 to 8. With other types its labels show the last value
        ' it held.
        Lbl_unit2a_T.Text = Math.Round(obj_munit2a.temp, 1) & " 'C"
        Lbl_unit2a_rv.Text = Math.Round(obj_munit2a.rel_vocht, 3) * 100 & " %"
        Lbl_unit2a_abs.Text = Math.Round(obj_munit2a.abs_vocht, 1) & " g/kg"
        Lbl_unit2a_ekj.Text = Math.Round(obj_munit2a.enthalpie, 2) & " kJ"
        Lbl_unit2a_ld.Text = Math.Round(obj_munit2a.luchtdruk, 0) & " mB"

        ' 2b is the supply after the exchanger or heat pump.
        Lbl_unit2b_T.Text = Math.Round(obj_munit2b.temp, 1) & " 'C"
        Lbl_unit2b_rv.Text = Math.Round(obj_munit2b.rel_vocht, 3) * 100 & " %"
        Lbl_unit2b_abs.Text = Math.Round(obj_munit2b.abs_vocht, 1) & " g/kg"
        Lbl_unit2b_ekj.Text = Math.Round(obj_munit2b.enthalpie, 2) & " kJ"
        Lbl_unit2b_ld.Text = Math.Round(obj_munit2b.luchtdruk, 0) & " mB"

        ' The unit3 labels show 3b, the unit's outlet. 3a appears only in the evaporator label.
        Lbl_unit3_T.Text = Math.Round(obj_munit3b.temp, 1) & " 'C"
        Lbl_unit3_rv.Text = Math.Round(obj_munit3b.rel_vocht, 3) * 100 & " %"
        Lbl_unit3_abs.Text = Math.Round(obj_munit3b.abs_vocht, 1) & " g/kg"
        Lbl_unit3_ekj.Text = Math.Round(obj_munit3b.enthalpie, 2) & " kJ"
        Lbl_unit3_ld.Text = Math.Round(obj_munit3b.luchtdruk, 0) & " mB"

        ' The unit4 labels show 4b, the unit's outlet.
        Lbl_unit4_T.Text = Math.Round(obj_munit4b.temp, 1) & " 'C"
        Lbl_unit4_rv.Text = Math.Round(obj_munit4b.rel_vocht, 3) * 100 & " %"
        Lbl_unit4_abs.Text = Math.Round(obj_munit4b.abs_vocht, 1) & " g/kg"
        Lbl_unit4_ekj.Text = Math.Round(obj_munit4b.enthalpie, 2) & " kJ"
        Lbl_unit4_ld.Text = Math.Round(obj_munit4b.luchtdruk, 0) & " mB"

        ' The unit5 labels show 5b, the unit's outlet.
        Lbl_unit5_T.Text = Math.Round(obj_munit5b.temp, 1) & " 'C"
        Lbl_unit5_rv.Text = Math.Round(obj_munit5b.rel_vocht, 3) * 100 & " %"
        Lbl_unit5_abs.Text = Math.Round(obj_munit5b.abs_vocht, 1) & " g/kg"
        Lbl_unit5_ekj.Text = Math.Round(obj_munit5b.enthalpie, 2) & " kJ"
        Lbl_unit5_ld.Text = Math.Round(obj_munit5b.luchtdruk, 0) & " mB"

        Lbl_unit6a_T.Text = Math.Round(obj_munit6a.temp, 1) & " 'C"
        ' The extract-side humidity labels are rounded to 2 decimals before the percentage, as the
        ' earlier note describes.
        Lbl_unit6a_rv.Text = Math.Round(obj_munit6a.rel_vocht, 2) * 100 & " %"
        Lbl_unit6a_abs.Text = Math.Round(obj_munit6a.abs_vocht, 1) & " g/kg"
        Lbl_unit6a_ekj.Text = Math.Round(obj_munit6a.enthalpie, 2) & " kJ"
        Lbl_unit6a_ld.Text = Math.Round(obj_munit6a.luchtdruk, 0) & " mB"

        ' 6b is only computed by indexes 5 and 6.
        Lbl_unit6b_T.Text = Math.Round(obj_munit6b.temp, 1) & " 'C"
        Lbl_unit6b_rv.Text = Math.Round(obj_munit6b.rel_vocht, 2) * 100 & " %"
        Lbl_unit6b_abs.Text = Math.Round(obj_munit6b.abs_vocht, 1) & " g/kg"
        Lbl_unit6b_ekj.Text = Math.Round(obj_munit6b.enthalpie, 2) & " kJ"
        Lbl_unit6b_ld.Text = Math.Round(obj_munit6b.luchtdruk, 0) & " mB"

        ' 7a is the extract air after the exchanger.
        Lbl_unit7a_T.Text = Math.Round(obj_munit7a.temp, 1) & " 'C"
        Lbl_unit7a_rv.Text = Math.Round(obj_munit7a.rel_vocht, 2) * 100 & " %"
        Lbl_unit7a_abs.Text = Math.Round(obj_munit7a.abs_vocht, 1) & " g/kg"
        Lbl_unit7a_ekj.Text = Math.Round(obj_munit7a.enthalpie, 2) & " kJ"
        Lbl_unit7a_ld.Text = Math.Round(obj_munit7a.luchtdruk, 0) & " mB"

        ' 7b has no pressure label.
        Lbl_unit7b_T.Text = Math.Round(obj_munit7b.temp, 1) & " 'C"
        Lbl_unit7b_rv.Text = Math.Round(obj_munit7b.rel_vocht, 2) * 100 & " %"
        Lbl_unit7b_abs.Text = Math.Round(obj_munit7b.abs_vocht, 1) & " g/kg"
        Lbl_unit7b_ekj.Text = Math.Round(obj_munit7b.enthalpie, 2) & " kJ"

        ' 8 has no pressure label. Except for index 8, it mirrors 7b.
        Lbl_unit8_T.Text = Math.Round(obj_munit8.temp, 1) & " 'C"
        Lbl_unit8_rv.Text = Math.Round(obj_munit8.rel_vocht, 2) * 100 & " %"
        Lbl_unit8_abs.Text = Math.Round(obj_munit8.abs_vocht, 1) & " g/kg"
        Lbl_unit8_ekj.Text = Math.Round(obj_munit8.enthalpie, 2) & " kJ"

        ' When the supply after the exchanger is at least as warm as the extract air, side 2 shows
        ' the cooling icon and side 7 the heating icon. Indexes 1, 3, 6, 7 and 8 leave the icons
        ' as they were.
        Select Case Cbo_wtw_k.SelectedIndex
            ' Indexes 0 and 2 compare 2b with 6a. Example: 2b at 22 'C and 6a at 20 'C show the
            ' cooling icon on side 2.
            Case 0, 2
                If obj_munit2b.temp >= obj_munit6a.temp Then
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                Else
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                End If
            ' The heat pump in index 4 always heats the supply and cools the extract air.
            Case 4 'heatpumb-condensor 
                ' The icons are set on every tick, whatever the duties are.
                pbx_munit2.Image = mverwarmen.Image
                pbx_munit7.Image = mkoelen.Image
            Case 5 'heatpumb-condensor 
                ' Index 5 compares 2a, the exchanger outlet, because 2b includes the condenser
                ' heat.
                If obj_munit2a.temp >= obj_munit6a.temp Then
                    pbx_munit2.Image = mkoelen.Image
                    pbx_munit7.Image = mverwarmen.Image
                Else
                    pbx_munit2.Image = mverwarmen.Image
                    pbx_munit7.Image = mkoelen.Image
                End If
        End Select
    End Sub

End Class
