' Handles units 3 and 4 of a chain of air-treatment units. Each unit can cool, heat, add steam,
' spray water, run a fan or be left empty. The combo box picks a mode, sets the scroll bar's range
' and default, and stores it in status and waarde. The scroll bar then changes waarde, where each
' step is a tenth of a unit. berekening_unit_3 builds unit 3's air state from obj_unit2, then
' writes the labels and copies the state into obj_varunit3. Every handler reruns the calculations
' in chain order, then calls var_units.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the status text that berekening_unit_3 switches on, so the strings here must match its
    ''' Case labels exactly.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
        Select Case ComboBox3.SelectedIndex
            Case 0 'koelen
                obj_unit3.status = "koelen"
                hsb_varunit3.Visible = False
                unit3_pic.Image = koelen.Image
                HScrollBar3.Enabled = True
                ' The scroll bar holds tenths of a degree, so -40..0 lets cooling range from -4.0
                ' to 0.0 °C.
                HScrollBar3.Minimum = -40
                HScrollBar3.Maximum = 0
                HScrollBar3.SmallChange = 10
                ' With LargeChange 1 a user can scroll all the way to Maximum, because WinForms
                ' caps the reachable value at Maximum - LargeChange + 1.
                HScrollBar3.LargeChange = 1
                HScrollBar3.Value = -10
                ' Value is set after Minimum and Maximum so it falls inside the new range; -10
                ' gives waarde = -1.0.
                obj_unit3.waarde = HScrollBar3.Value / 10
                Lbl_UNIT_3_WAARDE.Text = (obj_unit3.waarde) & " 'C"
            Case 1 'verwarmen
                obj_unit3.status = "verwarmen"
                hsb_varunit3.Visible = False
                unit3_pic.Image = verwarmen.Image
                HScrollBar3.Enabled = True
                HScrollBar3.Minimum = 0
                HScrollBar3.Maximum = 40
                HScrollBar3.Value = 20
                HScrollBar3.SmallChange = 10
                HScrollBar3.LargeChange = 1
                HScrollBar3.Value = 20
                obj_unit3.waarde = HScrollBar3.Value / 10
                Lbl_UNIT_3_WAARDE.Text = (obj_unit3.waarde) & " 'C"
            Case 2 'bevochtigen
                ' Steam adds 0..5.0 g/kg, with the scroll bar again in tenths.
                obj_unit3.status = "bev_stoom"
                hsb_varunit3.Visible = False
                unit3_pic.Image = bevochtigen.Image
                HScrollBar3.Enabled = True
                HScrollBar3.Minimum = 0
                HScrollBar3.Maximum = 50
                HScrollBar3.SmallChange = 10
                HScrollBar3.LargeChange = 1
                HScrollBar3.Value = 10
                obj_unit3.waarde = HScrollBar3.Value / 10
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value / 10) & " g/kg"
            Case 3 'bevochtigen
                ' Water spraying is limited to 0..2.0 g/kg.
                obj_unit3.status = "bev_water"
                hsb_varunit3.Visible = False
                unit3_pic.Image = bevochtigen.Image
                HScrollBar3.Enabled = True
                HScrollBar3.Minimum = 0
                HScrollBar3.Maximum = 20
                HScrollBar3.SmallChange = 10
                HScrollBar3.LargeChange = 1
                HScrollBar3.Value = 10
                obj_unit3.waarde = HScrollBar3.Value / 10
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value / 10) & " g/kg"
            ' For the fan, waarde is a pressure rise in mBar. The label shows Value * 10 Pa, which
            ' is the same amount: Value 50 gives waarde 5 mBar and a label of 500 Pa.
            Case 4 'ventilator
                obj_unit3.status = "ventilator"
                ' Only the fan mode shows hsb_varunit3.
                hsb_varunit3.Visible = True
                unit3_pic.Image = ventilator.Image
                HScrollBar3.Enabled = True
                HScrollBar3.Minimum = 0
                HScrollBar3.Maximum = 2000
                HScrollBar3.SmallChange = 1
                HScrollBar3.LargeChange = 1
                HScrollBar3.Value = 50
                obj_unit3.waarde = HScrollBar3.Value / 10
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value * 10) & " Pa"
            Case 5 'eenheid leegmaken
                obj_unit3.status = "leeg"
                hsb_varunit3.Visible = False
                unit3_pic.Image = leeg.Image
                ' Zero lies inside every range set above, so resetting Value cannot go out of
                ' range whichever mode came before.
                HScrollBar3.Value = 0
                obj_unit3.waarde = 0
                HScrollBar3.Enabled = False
                Lbl_UNIT_3_WAARDE.Text = ""
        End Select
        ' Unit 3 is recalculated before unit 4, so the calculation runs after the unit ahead of it
        ' in the chain.
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub

    Private Sub HScrollBar3_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar3.Scroll
        ' Units 1 and 2 are recalculated first because berekening_unit_3 reads obj_unit2 as its
        ' inlet state.
        berekening_unit_1()
        berekening_unit_2()
        obj_unit3.waarde = HScrollBar3.Value / 10
        ' Index 5 (empty) has no case because the scroll bar is disabled in that mode.
        Select Case ComboBox3.SelectedIndex
            Case 0, 1
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value / 10) & " 'C"
            Case 2, 3
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value / 10) & " g/kg"
            Case 4
                Lbl_UNIT_3_WAARDE.Text = (HScrollBar3.Value * 10) & " Pa"
        End Select
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub

    ''' <summary>
    ''' Computes unit 3's outlet air from obj_unit2 and waarde according to status. It zeroes ntb
    ''' and rel_vocht before each berekening call, then reads rel_vocht afterwards to detect
    ''' saturation. Condensation is reset first so that modes without condensation show 0.
    ''' </summary>
    Sub berekening_unit_3()
        obj_unit3.condens = 0
        obj_unit3.luchtdruk = obj_unit2.luchtdruk

        Select Case obj_unit3.status
            Case "koelen", "verwarmen"
                obj_unit3.abs_vocht = obj_unit2.abs_vocht
                ' For cooling and heating, waarde is a temperature offset with moisture unchanged,
                ' e.g. inlet 20 °C with waarde -1.0 gives 19 °C.
                obj_unit3.temp = obj_unit2.temp + obj_unit3.waarde
                obj_unit3.ntb = 0
                obj_unit3.rel_vocht = 0
                obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)

                ' At 100% RV or above, abs_vocht is cleared and rel_vocht is pinned to 1 before
                ' recalculating, which caps the state at saturation. The condensation block below
                ' measures the moisture lost.
                If obj_unit3.rel_vocht >= 1 Then
                    obj_unit3.abs_vocht = 0
                    obj_unit3.rel_vocht = 1
                    obj_unit3.ntb = 0
                    obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                End If
            Case "bev_stoom"
                obj_unit3.temp = obj_unit2.temp
                obj_unit3.abs_vocht = obj_unit2.abs_vocht + obj_unit3.waarde
                obj_unit3.luchtdruk = obj_unit2.luchtdruk
                obj_unit3.ntb = 0
                obj_unit3.rel_vocht = 0
                obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                If (obj_unit3.rel_vocht >= 1) Then
                    obj_unit3.abs_vocht = 0
                    obj_unit3.rel_vocht = 1
                    obj_unit3.ntb = 0
                    obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                End If
            ' Spray humidification first recalculates obj_unit2 so that dp can be read as the
            ' supply air's dew point.
            Case "bev_water"
                With obj_unit2
                    .rel_vocht = 0
                    .ntb = 0
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                obj_unit2.dauwpunt = dp
                dauwpunt_aanvoerlucht = dp
                obj_unit3.temp = obj_unit2.temp
                obj_unit3.abs_vocht = obj_unit2.abs_vocht + obj_unit3.waarde
                obj_unit3.luchtdruk = obj_unit2.luchtdruk
                obj_unit3.ntb = 0
                obj_unit3.rel_vocht = 0
                obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)

                If (obj_unit3.temp > 0) Then
                    ' Requires added water and inlet air that is not yet saturated; otherwise unit
                    ' 3 keeps the inlet temperature.
                    If ((obj_unit3.waarde > 0) And (obj_unit2.rel_vocht < 1)) Then
                        ' Holds the inlet enthalpy constant and solves h = 1.006·t + x·(2500.6 +
                        ' 1.864·t) for t, with x = abs_vocht/1000 in kg/kg. For example, h = 40 kJ
                        ' and 8 g/kg give t = 19.9952 / 1.020912 ≈ 19.59 °C.
                        unit_3_nieuw_temp = (obj_unit2.enthalpie - (obj_unit3.abs_vocht / 1000) * 2500.6) / (1.006 + (obj_unit3.abs_vocht / 1000) * 1.864)
                        ' The result is floored at 0 °C.
                        If unit_3_nieuw_temp > 0 Then
                            obj_unit3.temp = unit_3_nieuw_temp
                        Else
                            obj_unit3.temp = 0
                        End If
                        obj_unit3.ntb = 0
                        obj_unit3.rel_vocht = 0
                        obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                    Else
                        obj_unit3.temp = obj_unit2.temp
                    End If
                End If
                If (obj_unit3.rel_vocht >= 1) Then
                    obj_unit3.abs_vocht = 0
                    obj_unit3.rel_vocht = 1
                    obj_unit3.ntb = 0
                    obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                End If
                ' After saturation capping, the outlet may not drop below the supply air's dew
                ' point. If it does, it is recomputed at that temperature at 100% RV.
                With obj_unit3
                    If .temp < dauwpunt_aanvoerlucht Then
                        .temp = dauwpunt_aanvoerlucht
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With

            Case "ventilator"
                obj_unit3.temp = obj_unit2.temp
                obj_unit3.abs_vocht = obj_unit2.abs_vocht
                ' The fan adds its pressure rise in mBar to the inlet pressure and leaves
                ' temperature and moisture unchanged.
                obj_unit3.luchtdruk = obj_unit2.luchtdruk + obj_unit3.waarde
                obj_unit3.ntb = 0
                obj_unit3.rel_vocht = 0
                obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                If (obj_unit3.rel_vocht >= 1) Then
                    obj_unit3.abs_vocht = 0
                    obj_unit3.rel_vocht = 1
                    obj_unit3.ntb = 0
                    obj_unit3.berekening(obj_unit3.luchtdruk, obj_unit3.temp, obj_unit3.rel_vocht, obj_unit3.abs_vocht, obj_unit3.ntb, obj_unit3.enthalpie)
                End If

            ' An empty unit copies the inlet state field by field and skips berekening entirely.
            Case "leeg"
                obj_unit3.temp = obj_unit2.temp
                obj_unit3.rel_vocht = obj_unit2.rel_vocht
                obj_unit3.abs_vocht = obj_unit2.abs_vocht
                obj_unit3.enthalpie = obj_unit2.enthalpie
                obj_unit3.luchtdruk = obj_unit2.luchtdruk
        End Select
        If (obj_unit3.rel_vocht >= 1) Then
            Select Case obj_unit3.status

                ' For humidifiers, condensation is the inlet moisture plus the amount added minus
                ' what remains. For example, 8 + 5 - 11 = 2 g/kg.
                Case "bev_stoom", "bev_water"
                    obj_unit3.condens = obj_unit2.abs_vocht + obj_unit3.waarde - obj_unit3.abs_vocht

                ' Heating is not listed here, so its condensation stays 0 even when rel_vocht
                ' reaches 1.
                Case "koelen", "ventilator"
                    obj_unit3.condens = obj_unit2.abs_vocht - obj_unit3.abs_vocht


            End Select

        End If
        ' obj_varunit3 mirrors unit 3's final state and is used by var_units.
        obj_varunit3.temp = obj_unit3.temp
        obj_varunit3.abs_vocht = obj_unit3.abs_vocht
        obj_varunit3.luchtdruk = obj_unit3.luchtdruk
        obj_varunit3.rel_vocht = obj_unit3.rel_vocht

        Lbl_UNIT3_TEmp.Text = Math.Round(obj_unit3.temp, 2) & " 'C"
        ' rel_vocht is a fraction, so it is shown times 100 as a percentage.
        Lbl_UNIT3_rv.Text = Math.Round(obj_unit3.rel_vocht * 100, 2) & " %RV"
        Lbl_UNIT3_abs.Text = Math.Round(obj_unit3.abs_vocht, 2) & " g/kg"
        Lbl_UNIT3_ekj.Text = Math.Round(obj_unit3.enthalpie, 2) & " kJ"
        Lbl_UNIT3_ld.Text = obj_unit3.luchtdruk & " mBar"
        Lbl_UNIT3_Con.Text = Math.Round(obj_unit3.condens, 2) & " g/kg"
        ' Converts g/kg to kg/h using b_massa_h. For example, b_massa_h 3000 and 2 g/kg give 3000
        ' / 1000 · 2 = 6 kg/h.
        obj_varunit3.condens = ((b_massa_h / 1000) * obj_unit3.condens)
        Lbl_vUNIT3_Con.Text = Math.Round(obj_varunit3.condens, 2) & " kg/h"
    End Sub

    ''' <summary>
    ''' Mirrors ComboBox3 for unit 4 with the same ranges and defaults.
    ''' </summary>
    Private Sub ComboBox4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox4.SelectedIndexChanged
        Select Case ComboBox4.SelectedIndex
            Case 0 'koelen
                obj_unit4.status = "koelen"
                hsb_varunit4.Visible = False
                unit4_pic.Image = koelen.Image
                HScrollBar4.Enabled = True
                HScrollBar4.Minimum = -40
                HScrollBar4.Maximum = 0
                HScrollBar4.SmallChange = 10
                HScrollBar4.LargeChange = 1
                HScrollBar4.Value = -10
                obj_unit4.waarde = HScrollBar4.Value / 10
                Lbl_UNIT_4_WAARDE.Text = (obj_unit4.waarde) & " 'C"
            Case 1 'verwarmen
                obj_unit4.status = "verwarmen"
                hsb_varunit4.Visible = False
                unit4_pic.Image = verwarmen.Image
                HScrollBar4.Enabled = True
                HScrollBar4.Minimum = 0
                HScrollBar4.Maximum = 40
                HScrollBar4.SmallChange = 10
                HScrollBar4.LargeChange = 1
                HScrollBar4.Value = 20
                obj_unit4.waarde = HScrollBar4.Value / 10
                Lbl_UNIT_4_WAARDE.Text = (obj_unit4.waarde) & " 'C"
            Case 2 'bevochtigen
                obj_unit4.status = "bev_stoom"
                hsb_varunit4.Visible = False
                unit4_pic.Image = bevochtigen.Image
                HScrollBar4.Enabled = True
                HScrollBar4.Minimum = 0
                HScrollBar4.Maximum = 50
                HScrollBar4.SmallChange = 10
                HScrollBar4.LargeChange = 1
                HScrollBar4.Value = 10
                obj_unit4.waarde = HScrollBar4.Value / 10
                Lbl_UNIT_4_WAARDE.Text = (HScrollBar4.Value / 10) & " g/kg"
            Case 3 'bevochtigen
                obj_unit4.status = "bev_water"
                hsb_varunit4.Visible = False
                unit4_pic.Image = bevochtigen.Image
                HScrollBar4.Enabled = True
                HScrollBar4.Minimum = 0
                HScrollBar4.Maximum = 20
                HScrollBar4.SmallChange = 1
                HScrollBar4.LargeChange = 1
                HScrollBar4.Value = 10
                obj_unit4.waarde = HScrollBar4.Value / 10
                Lbl_UNIT_4_WAARDE.Text = (HScrollBar4.Value / 10) & " g/kg"
            Case 4 'ventilator
                obj_unit4.status = "ventilator"
                hsb_varunit4.Visible = True
                unit4_pic.Image = ventilator.Image
                HScrollBar4.Enabled = True
                HScrollBar4.Minimum = 0
                HScrollBar4.Maximum = 2000
                HScrollBar4.SmallChange = 1
                HScrollBar4.LargeChange = 1
                HScrollBar4.Value = 50
                obj_unit4.waarde = HScrollBar4.Value / 10
                ' waarde * 100 equals Value * 10, so this matches the Pa text that
                ' HScrollBar4_Scroll writes.
                Lbl_UNIT_4_WAARDE.Text = (obj_unit4.waarde * 100) & " Pa"
            Case 5 'niets
                obj_unit4.status = "leeg"
                hsb_varunit4.Visible = False
                unit4_pic.Image = leeg.Image
                HScrollBar4.Value = 0
                obj_unit4.waarde = 0
                HScrollBar4.Enabled = False
                Lbl_UNIT_4_WAARDE.Text = ""
        End Select

        ' Only unit 4 is recalculated here, since it is the last unit in this chain.
        berekening_unit_4()
        var_units()
    End Sub

    Private Sub HScrollBar4_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar4.Scroll
        berekening_unit_1()
        berekening_unit_2()
        ' Units 1 to 3 are recalculated in order so that unit 4 is computed last.
        berekening_unit_3()
        obj_unit4.waarde = HScrollBar4.Value / 10
        Select Case ComboBox4.SelectedIndex
            Case 0, 1
                Lbl_UNIT_4_WAARDE.Text = (HScrollBar4.Value / 10) & " 'C"
            Case 2, 3
                Lbl_UNIT_4_WAARDE.Text = (HScrollBar4.Value / 10) & " g/kg"
            Case 4
                Lbl_UNIT_4_WAARDE.Text = (HScrollBar4.Value * 10) & " Pa"
        End Select
        berekening_unit_4()
        var_units()
    End Sub


End Class
