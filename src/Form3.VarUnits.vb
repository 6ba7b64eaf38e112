' Refreshes the panel of four air-handling stages placed in series after the outdoor air, and
' redraws the form on resize. var_units first recomputes the outdoor air state, turns the volume
' slider HScrollBar5 into mass flow, and stores that flow in the shared fields b_massa_h and
' kg_lucht_sec, which every later step reads. Each stage's status then picks how its result labels
' are filled. Loads and pressure rises are taken against the stage before it, with stage 1
' measured against outdoor air, so the obj_unit objects must already hold current enthalpy and
' pressure. The four efficiency sliders recompute only one stage's fan power.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds every label on the panel from the current slider values and unit objects. Nothing
    ''' is returned; results are left in form fields and in the kw and e_kw members of the unit
    ''' objects.
    ''' </summary>
    Sub var_units()
        ' Runs first so that obj_buiten.abs_vocht, enthalpie and sm are current before the lines
        ' below read them. The absolute humidity and enthalpy come back through the passed
        ' arguments.
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_unit1.ntb, obj_buiten.enthalpie)
        m3lucht = HScrollBar5.Value
        ' Converts the hourly volume to a per-second figure rounded to three decimals; a slider
        ' value of 1800 gives 0.5.
        str_t = "    =      " & Str(System.Math.Round(HScrollBar5.Value / 3600, 3)) & str_lucht_sec
        vunits.Text = m3lucht & str_lucht_uur & str_t
        ' The temperature slider works in tenths of a degree, so a value of 215 is shown as 21.5
        ' 'C.
        lbl_b_temp_2.Text = hsb_b_t.Value / 10 & " 'C"
        lbl_b_vocht_2.Text = hsb_b_rv.Value & " %"
        Lbl_b_abs_2.Text = System.Math.Round(obj_buiten.abs_vocht, 2) & " g H2O/kg"
        ' Mass flow per hour is obj_buiten.sm times the hourly volume, rounded to one decimal.
        ' Every flow-based figure below starts from this rounded value.
        b_massa_h = System.Math.Round(obj_buiten.sm * HScrollBar5.Value, 1)
        lbl_b_kg_lucht.Text = b_massa_h & " kg Air/h"
        ' kg_lucht_sec is the per-second mass flow shared by all stage branches; 1200 kg/h gives
        ' about 0.333 kg/s.
        kg_lucht_sec = b_massa_h / 3600
        lbl_b_kg_lucht_s.Text = System.Math.Round(kg_lucht_sec, 3) & " kg Air/s"

        ' Absolute humidity is in g per kg of air, so multiplying by kg/h and dividing by 1000
        ' gives kg of water per hour; 10 g/kg at 1200 kg/h gives 12 kg H2O/h.
        lbl_b_abs_h.Text = System.Math.Round(obj_buiten.abs_vocht * (b_massa_h / 1000), 2) & " kg H2O/h"
        lbl_buit_ld.Text = obj_buiten.luchtdruk & " mBar"
        lbl_vunit1_t.Text = obj_varunit1.temp & " 'C"
        ' rel_vocht is held as a fraction and scaled to a percentage for display, so 0.456 is
        ' shown as 45.6 %RV.
        lbl_vunit1_rv.Text = System.Math.Round(obj_varunit1.rel_vocht * 100, 1) & " %RV"
        lbl_vunit1_abs.Text = System.Math.Round(obj_varunit1.abs_vocht, 1) & " g/kg"
        lbl_vunit1_ld.Text = obj_varunit1.luchtdruk & " mBar"
        ' Uses the same g/kg to kg/h conversion as the outdoor figure, here with this stage's
        ' outlet humidity. The same pattern repeats for stages 2 to 4.
        vunit1_gr_h = (b_massa_h / 1000) * obj_varunit1.abs_vocht
        lbl_vunit1_water_h.Text = System.Math.Round(vunit1_gr_h, 1) & " kg H2O/h"
        lbl_vunit2_t.Text = obj_varunit2.temp & " 'C"
        lbl_vunit2_rv.Text = System.Math.Round(obj_varunit2.rel_vocht * 100, 1) & " %RV"
        lbl_vunit2_abs.Text = System.Math.Round(obj_varunit2.abs_vocht, 1) & " g/kg"
        lbl_vunit2_ld.Text = obj_varunit2.luchtdruk & " mBar"
        vunit2_gr_h = (b_massa_h / 1000) * obj_varunit2.abs_vocht
        lbl_vunit2_water_h.Text = System.Math.Round(vunit2_gr_h, 1) & " kg H2O/h"
        lbl_vunit3_t.Text = obj_varunit3.temp & " 'C"
        lbl_vunit3_rv.Text = System.Math.Round(obj_varunit3.rel_vocht * 100, 1) & " %RV"
        lbl_vunit3_abs.Text = System.Math.Round(obj_varunit3.abs_vocht, 1) & " g/kg"
        lbl_vunit3_ld.Text = obj_varunit3.luchtdruk & " mBar"
        vunit3_gr_h = (b_massa_h / 1000) * obj_varunit3.abs_vocht
        lbl_vunit3_water_h.Text = System.Math.Round(vunit3_gr_h, 1) & " kg H2O/h"
        lbl_vunit4_t.Text = obj_varunit4.temp & " 'C"
        lbl_vunit4_rv.Text = System.Math.Round(obj_varunit4.rel_vocht * 100, 1) & " %RV"
        lbl_vunit4_abs.Text = System.Math.Round(obj_varunit4.abs_vocht, 1) & " g/kg"
        lbl_vunit4_ld.Text = obj_varunit4.luchtdruk & " mBar"
        vunit4_gr_h = (b_massa_h / 1000) * obj_varunit4.abs_vocht

        lbl_vunit4_water_h.Text = System.Math.Round(vunit4_gr_h, 1) & " kg H2O/h"
        ' A status that matches none of the cases leaves this stage's labels at their previous
        ' text. The same holds for the three blocks below.
        Select Case (obj_unit1.status)

            Case "koelen"
                ' Heat load in kW is the mass flow per second times the enthalpy change across the
                ' stage. Stage 1 compares against the outdoor air. Cooling gives a negative value,
                ' heating a positive one.
                obj_unit1.kw = kg_lucht_sec * (obj_unit1.enthalpie - obj_buiten.enthalpie)
                lbl_vunit1.Text = System.Math.Round(obj_unit1.kw, 2) & "Kw"
                ' Abs makes the medium flow positive for both cooling and heating. For example, kw
                ' = -41.9 gives 41.9 / 83.8 = 0.5 l/sec, and the next line multiplies by 3.6 to
                ' give 1.8 m3/h.
                vunit1_med_s = System.Math.Abs(obj_unit1.kw / 83.80000000000001)
                lbl_vunit1_med_s.Text = System.Math.Round(vunit1_med_s, 2) & " l/sec"
                vunit1_med_h = System.Math.Abs(obj_unit1.kw / 83.80000000000001 * 3.6)
                lbl_vunit1_med_h.Text = System.Math.Round(vunit1_med_h, 2) & " m3/h"
                varunit1.Text = str_koel
                lbl_vunit1_med_dt.Text = "Delta t=20C"
            ' Identical to the cooling branch except for the caption text.
            Case "verwarmen"
                obj_unit1.kw = kg_lucht_sec * (obj_unit1.enthalpie - obj_buiten.enthalpie)
                lbl_vunit1.Text = System.Math.Round(obj_unit1.kw, 2) & "Kw"
                vunit1_med_s = System.Math.Abs(obj_unit1.kw / 83.80000000000001)
                lbl_vunit1_med_s.Text = System.Math.Round(vunit1_med_s, 2) & " l/sec"
                vunit1_med_h = System.Math.Abs(obj_unit1.kw / 83.80000000000001 * 3.6)
                lbl_vunit1_med_h.Text = System.Math.Round(vunit1_med_h, 2) & " m3/h"
                varunit1.Text = str_verwarmen
                lbl_vunit1_med_dt.Text = "Delta t=20C"
            Case "bev_stoom"
                ' waarde is multiplied by kg air/s, and the factor 3.6 converts the result to
                ' kg/h. For example, waarde 2 at 1 kg/s gives 7.2 kg/h.
                lbl_vunit1.Text = System.Math.Round((obj_unit1.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                ' The second and third labels derive from the stage's own slider divided by 10 and
                ' the fixed factor 2.6795. The hourly figure is the same product times 3600.
                lbl_vunit1_med_s.Text = System.Math.Round((HScrollBar1.Value / 10) * 2.6795 * kg_lucht_sec, 2) & " kW "
                lbl_vunit1_med_h.Text = System.Math.Round((HScrollBar1.Value / 10) * 2.6795 * kg_lucht_sec * 3600, 2) & " kJ/h "
                varunit1.Text = str_bev_stoom
                lbl_vunit1_med_dt.Text = ""
            Case "bev_water"
                ' Only the added amount is shown; the medium and delta-t labels are blanked so no
                ' text from a previous status remains.
                lbl_vunit1.Text = System.Math.Round((obj_unit1.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit1_med_s.Text = ""
                lbl_vunit1_med_h.Text = ""
                varunit1.Text = str_bev_water
                lbl_vunit1_med_dt.Text = ""
            Case "ventilator"
                varunit1.Text = str_vent
                ' Fan power in W is volume flow in m3/s times the pressure rise in Pa, divided by
                ' the efficiency. The factor 100 turns mbar into Pa. For example, 3600 m3/h, a 5
                ' mbar rise and rend 0.5 give 1 * 500 / 0.5 = 1000 W. rend must be nonzero for a
                ' finite result.
                obj_varunit1.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit1.luchtdruk - obj_buiten.luchtdruk) * 100) / obj_varunit1.rend)
                lbl_vunit1.Text = Math.Round(obj_varunit1.e_kw, 0) & " W"
                ' Chr(181) is the micro sign, used here as the efficiency symbol in front of rend.
                lbl_vunit1_med_s.Text = Chr(181) & "= " & obj_varunit1.rend
                lbl_vunit1_med_h.Text = ""
                lbl_vunit1_med_dt.Text = ""
            Case "leeg"
                ' An empty stage shows only its caption, and every result label is cleared.
                varunit1.Text = str_l
                lbl_vunit1.Text = ""
                lbl_vunit1_med_s.Text = ""
                lbl_vunit1_med_h.Text = ""
                lbl_vunit1_med_dt.Text = ""
        End Select

        ' Stage 2 follows the same cases as stage 1. Its enthalpy and pressure differences are
        ' taken against stage 1, and its steam figures use HScrollBar2.
        Select Case (obj_unit2.status)
            Case "koelen"
                ' Stage 1's enthalpy is the inlet state here, so the load covers only what this
                ' stage adds or removes.
                obj_unit2.kw = kg_lucht_sec * (obj_unit2.enthalpie - obj_unit1.enthalpie)
                lbl_vunit2.Text = System.Math.Round(obj_unit2.kw, 2) & "Kw"
                vunit2_med_s = System.Math.Abs(obj_unit2.kw / 83.80000000000001)
                lbl_vunit2_med_s.Text = System.Math.Round(vunit2_med_s, 2) & " l/sec"
                vunit2_med_h = System.Math.Abs(obj_unit2.kw / 83.80000000000001 * 3.6)
                lbl_vunit2_med_h.Text = System.Math.Round(vunit2_med_h, 2) & " m3/h"
                varunit2.Text = str_koel
                lbl_vunit2_med_dt.Text = "Delta t=20C"
            Case "verwarmen"
                obj_unit2.kw = kg_lucht_sec * (obj_unit2.enthalpie - obj_unit1.enthalpie)
                lbl_vunit2.Text = System.Math.Round(obj_unit2.kw, 2) & "Kw"
                vunit2_med_s = System.Math.Abs(obj_unit2.kw / 83.80000000000001)
                lbl_vunit2_med_s.Text = System.Math.Round(vunit2_med_s, 2) & " l/sec"
                vunit2_med_h = System.Math.Abs(obj_unit2.kw / 83.80000000000001 * 3.6)
                lbl_vunit2_med_h.Text = System.Math.Round(vunit2_med_h, 2) & " m3/h"
                varunit2.Text = str_verwarmen
                lbl_vunit2_med_dt.Text = "Delta t=20C"
            Case "bev_stoom"
                lbl_vunit2.Text = System.Math.Round((obj_unit2.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit2_med_s.Text = System.Math.Round((HScrollBar2.Value / 10) * 2.6795 * kg_lucht_sec, 2) & " kW "
                lbl_vunit2_med_h.Text = System.Math.Round((HScrollBar2.Value / 10) * 2.6795 * kg_lucht_sec * 3600, 2) & " kJ/h "
                varunit2.Text = str_bev_stoom
                lbl_vunit2_med_dt.Text = ""
            Case "bev_water"
                lbl_vunit2.Text = System.Math.Round((obj_unit2.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit2_med_s.Text = ""
                lbl_vunit2_med_h.Text = ""
                varunit2.Text = str_bev_water
                lbl_vunit2_med_dt.Text = ""
            Case "ventilator"
                varunit2.Text = str_vent
                ' The pressure rise is stage 2's pressure minus stage 1's, so only this fan's
                ' share is counted.
                obj_varunit2.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit2.luchtdruk - obj_unit1.luchtdruk) * 100) / obj_varunit2.rend)
                lbl_vunit2.Text = Math.Round(obj_varunit2.e_kw, 0) & " W"
                lbl_vunit2_med_s.Text = Chr(181) & "= " & obj_varunit2.rend
                lbl_vunit2_med_h.Text = ""
                lbl_vunit2_med_dt.Text = ""
            Case "leeg"
                varunit2.Text = str_l
                lbl_vunit2.Text = ""
                lbl_vunit2_med_s.Text = ""
                lbl_vunit2_med_h.Text = ""
                lbl_vunit2_med_dt.Text = ""
        End Select

        ' Stage 3 measures every difference against stage 2 and uses HScrollBar3 for its steam
        ' figures.
        Select Case (obj_unit3.status)
            Case "koelen"
                ' Same heat-load formula as stage 1, with stage 2 as the inlet.
                obj_unit3.kw = kg_lucht_sec * (obj_unit3.enthalpie - obj_unit2.enthalpie)
                lbl_vunit3.Text = System.Math.Round(obj_unit3.kw, 2) & "Kw"
                vunit3_med_s = System.Math.Abs(obj_unit3.kw / 83.80000000000001)
                lbl_vunit3_med_s.Text = System.Math.Round(vunit3_med_s, 2) & " l/sec"
                vunit3_med_h = System.Math.Abs(obj_unit3.kw / 83.80000000000001 * 3.6)
                lbl_vunit3_med_h.Text = System.Math.Round(vunit3_med_h, 2) & " m3/h"
                varunit3.Text = str_koel
                lbl_vunit3_med_dt.Text = "Delta t=20C"
            Case "verwarmen"
                obj_unit3.kw = kg_lucht_sec * (obj_unit3.enthalpie - obj_unit2.enthalpie)
                lbl_vunit3.Text = System.Math.Round(obj_unit3.kw, 2) & "Kw"
                vunit3_med_s = System.Math.Abs(obj_unit3.kw / 83.80000000000001)
                lbl_vunit3_med_s.Text = System.Math.Round(vunit3_med_s, 2) & " l/sec"
                vunit3_med_h = System.Math.Abs(obj_unit3.kw / 83.80000000000001 * 3.6)
                lbl_vunit3_med_h.Text = System.Math.Round(vunit3_med_h, 2) & " m3/h"
                varunit3.Text = str_verwarmen
                lbl_vunit3_med_dt.Text = "Delta t=20C"
            Case "bev_stoom"
                lbl_vunit3.Text = System.Math.Round((obj_unit3.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit3_med_s.Text = System.Math.Round((HScrollBar3.Value / 10) * 2.6795 * kg_lucht_sec, 2) & " kW "
                lbl_vunit3_med_h.Text = System.Math.Round((HScrollBar3.Value / 10) * 2.6795 * kg_lucht_sec * 3600, 2) & " kJ/h "
                varunit3.Text = str_bev_stoom
                lbl_vunit3_med_dt.Text = ""
            Case "bev_water"
                lbl_vunit3.Text = System.Math.Round((obj_unit3.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit3_med_s.Text = ""
                lbl_vunit3_med_h.Text = ""
                varunit3.Text = str_bev_water
                lbl_vunit3_med_dt.Text = ""
            Case "ventilator"
                varunit3.Text = str_vent
                ' The pressure rise is taken from stage 2 to stage 3.
                obj_varunit3.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit3.luchtdruk - obj_unit2.luchtdruk) * 100) / obj_varunit3.rend)
                lbl_vunit3.Text = Math.Round(obj_varunit3.e_kw, 0) & " W"
                lbl_vunit3_med_s.Text = Chr(181) & "= " & obj_varunit3.rend
                lbl_vunit3_med_h.Text = ""
                lbl_vunit3_med_dt.Text = ""
            Case "leeg"
                varunit3.Text = str_l
                lbl_vunit3.Text = ""
                lbl_vunit3_med_s.Text = ""
                lbl_vunit3_med_h.Text = ""
                lbl_vunit3_med_dt.Text = ""
        End Select

        ' The last stage measures every difference against stage 3 and uses HScrollBar4 for its
        ' steam figures.
        Select Case (obj_unit4.status)
            Case "koelen"
                ' Same heat-load formula, with stage 3 as the inlet.
                obj_unit4.kw = kg_lucht_sec * (obj_unit4.enthalpie - obj_unit3.enthalpie)
                lbl_vunit4.Text = System.Math.Round(obj_unit4.kw, 2) & "Kw"
                vunit4_med_s = System.Math.Abs(obj_unit4.kw / 83.80000000000001)
                lbl_vunit4_med_s.Text = System.Math.Round(vunit4_med_s, 2) & " l/sec"
                vunit4_med_h = System.Math.Abs(obj_unit4.kw / 83.80000000000001 * 3.6)
                lbl_vunit4_med_h.Text = System.Math.Round(vunit4_med_h, 2) & " m3/h"
                varunit4.Text = str_koel
                lbl_vunit4_med_dt.Text = "Delta t=20C"
            Case "verwarmen"
                obj_unit4.kw = kg_lucht_sec * (obj_unit4.enthalpie - obj_unit3.enthalpie)
                lbl_vunit4.Text = System.Math.Round(obj_unit4.kw, 2) & "Kw"
                vunit4_med_s = System.Math.Abs(obj_unit4.kw / 83.80000000000001)
                lbl_vunit4_med_s.Text = System.Math.Round(vunit4_med_s, 2) & " l/sec"
                vunit4_med_h = System.Math.Abs(obj_unit4.kw / 83.80000000000001 * 3.6)
                lbl_vunit4_med_h.Text = System.Math.Round(vunit4_med_h, 2) & " m3/h"
                varunit4.Text = str_verwarmen
                lbl_vunit4_med_dt.Text = "Delta t=20C"
            Case "bev_stoom"
                lbl_vunit4.Text = System.Math.Round((obj_unit4.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit4_med_s.Text = System.Math.Round((HScrollBar4.Value / 10) * 2.6795 * kg_lucht_sec, 2) & " kW "
                lbl_vunit4_med_h.Text = System.Math.Round((HScrollBar4.Value / 10) * 2.6795 * kg_lucht_sec * 3600, 2) & " kJ/h "
                varunit4.Text = str_bev_stoom
                lbl_vunit4_med_dt.Text = ""
            Case "bev_water"
                lbl_vunit4.Text = System.Math.Round((obj_unit4.waarde * kg_lucht_sec * 3.6), 2) & " kg/h"
                lbl_vunit4_med_s.Text = ""
                lbl_vunit4_med_h.Text = ""
                varunit4.Text = str_bev_water
                lbl_vunit4_med_dt.Text = ""
            Case "ventilator"
                varunit4.Text = str_vent
                ' The pressure rise is taken from stage 3 to stage 4.
                obj_varunit4.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit4.luchtdruk - obj_unit3.luchtdruk) * 100) / obj_varunit4.rend)
                lbl_vunit4.Text = Math.Round(obj_varunit4.e_kw, 0) & " W"
                lbl_vunit4_med_s.Text = Chr(181) & "= " & obj_varunit4.rend
                lbl_vunit4_med_h.Text = ""
                lbl_vunit4_med_dt.Text = ""
            Case "leeg"
                varunit4.Text = str_l
                lbl_vunit4.Text = ""
                lbl_vunit4_med_s.Text = ""
                lbl_vunit4_med_h.Text = ""
                lbl_vunit4_med_dt.Text = ""
        End Select
        ' Condensate per stage is its condens value in g/kg times the hourly mass flow, divided by
        ' 1000 to give kg/h. These lines run whatever each stage's status is.
        Lbl_vUNIT1_Con.Text = System.Math.Round((b_massa_h / 1000) * obj_unit1.condens, 2) & " kg/h"
        Lbl_vUNIT2_Con.Text = System.Math.Round((b_massa_h / 1000) * obj_unit2.condens, 2) & " kg/h"
        Lbl_vUNIT3_Con.Text = System.Math.Round((b_massa_h / 1000) * obj_unit3.condens, 2) & " kg/h"
        Lbl_vUNIT4_Con.Text = System.Math.Round((b_massa_h / 1000) * obj_unit4.condens, 2) & " kg/h"
        ' The total applies the same conversion to the sum of all four condens values, so it can
        ' differ in the last digit from adding the four rounded labels.
        Lbl_vUNITs_Con.Text = System.Math.Round((b_massa_h / 1000) * (obj_unit1.condens + obj_unit2.condens + obj_unit3.condens + obj_unit4.condens), 2) & " kg/h"
    End Sub

    Private Sub hsb_b_ld_Scroll(ByVal sender As Object, ByVal e As ScrollEventArgs)

    End Sub

    ''' <summary>
    ''' Fires when the stage 1 efficiency slider moves. It updates only that stage's fan power and
    ''' efficiency labels, without running the full var_units pass.
    ''' </summary>
    Private Sub hsb_varunit1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_varunit1.Scroll
        ' The slider works in hundredths, so a value of 75 sets rend to 0.75.
        obj_varunit1.rend = hsb_varunit1.Value / 100
        ' Uses the same formula as the ventilator branch in var_units, so both paths show the same
        ' wattage for the same inputs.
        obj_varunit1.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit1.luchtdruk - obj_buiten.luchtdruk) * 100) / obj_varunit1.rend)
        lbl_vunit1.Text = Math.Round(obj_varunit1.e_kw, 0) & " W"
        lbl_vunit1_med_s.Text = Chr(181) & "= " & obj_varunit1.rend
    End Sub

    ''' <summary>
    ''' Same as the stage 1 handler, with the pressure rise taken from stage 1 to stage 2.
    ''' </summary>
    Private Sub hsb_varunit2_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_varunit2.Scroll
        obj_varunit2.rend = hsb_varunit2.Value / 100
        obj_varunit2.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit2.luchtdruk - obj_unit1.luchtdruk) * 100) / obj_varunit2.rend)
        lbl_vunit2.Text = Math.Round(obj_varunit2.e_kw, 0) & " W"
        lbl_vunit2_med_s.Text = Chr(181) & "= " & obj_varunit2.rend
    End Sub

    ''' <summary>
    ''' Same as the stage 1 handler, with the pressure rise taken from stage 2 to stage 3.
    ''' </summary>
    Private Sub hsb_varunit3_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_varunit3.Scroll
        obj_varunit3.rend = hsb_varunit3.Value / 100
        obj_varunit3.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit3.luchtdruk - obj_unit2.luchtdruk) * 100) / obj_varunit3.rend)
        lbl_vunit3.Text = Math.Round(obj_varunit3.e_kw, 0) & " W"
        lbl_vunit3_med_s.Text = Chr(181) & "= " & obj_varunit3.rend
    End Sub

    ''' <summary>
    ''' Same as the stage 1 handler, with the pressure rise taken from stage 3 to stage 4.
    ''' </summary>
    Private Sub hsb_varunit4_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_varunit4.Scroll
        obj_varunit4.rend = hsb_varunit4.Value / 100
        obj_varunit4.e_kw = ((HScrollBar5.Value / 3600) * ((obj_unit4.luchtdruk - obj_unit3.luchtdruk) * 100) / obj_varunit4.rend)
        lbl_vunit4.Text = Math.Round(obj_varunit4.e_kw, 0) & " W"
        lbl_vunit4_med_s.Text = Chr(181) & "= " & obj_varunit4.rend
    End Sub

    ''' <summary>
    ''' Calls teken_alles each time the form changes size.
    ''' </summary>
    Private Sub Form3_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        teken_alles()
    End Sub


End Class
