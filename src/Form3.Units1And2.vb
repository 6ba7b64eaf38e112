' Computes the air state after units 1 and 2 of a chain of air-treatment units and shows it on
' labels. berekening_unit_1 starts from the outside air in obj_buiten, and berekening_unit_2
' starts from the result left in obj_unit1. Each applies its unit's status: koelen, verwarmen,
' bev_stoom, bev_water, ventilator or leeg. The ComboBox2 and HScrollBar2 handlers set unit 2's
' status and waarde, then recalculate units 2, 3 and 4 and call var_units in that order, because
' each unit reads the state its predecessor left behind. The results are copied into obj_varunit1
' and obj_varunit2, and condensate is converted to kg/h using b_massa_h.
Partial Public Class Form3
    Inherits Form

    ''' <summary>
    ''' Builds unit 1's outlet state from obj_buiten according to obj_unit1.status. The pressure is
    ''' inherited first, so only the ventilator branch changes it.
    ''' </summary>
    Public Sub berekening_unit_1()
        ' Condens is reset on every run, so verwarmen and leeg, which the condensate step at the
        ' end skips, always report zero.
        obj_unit1.condens = 0
        obj_unit1.luchtdruk = obj_buiten.luchtdruk

        Select Case obj_unit1.status
            Case "koelen", "verwarmen"
                obj_unit1.abs_vocht = obj_buiten.abs_vocht
                obj_unit1.temp = obj_buiten.temp + obj_unit1.waarde
                ' Every branch sets the known inputs and zeroes ntb and rel_vocht before calling
                ' berekening. It then reads rel_vocht straight after the call to test for
                ' saturation.
                obj_unit1.ntb = 0
                '---------- 10
                obj_unit1.rel_vocht = 0
                '---------- 20
                obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                'condensatie
                If obj_unit1.rel_vocht >= 1 Then
                    ' At rel_vocht of 1 or more the air is treated as saturated. abs_vocht is
                    ' cleared and rel_vocht is fixed at 1 before the recalculation. The abs_vocht
                    ' that call leaves is what the condensate step subtracts.
                    obj_unit1.abs_vocht = 0
                    obj_unit1.rel_vocht = 1
                    obj_unit1.ntb = 0
                    '##########"
                    obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                End If
            Case "bev_stoom"
                obj_unit1.temp = obj_buiten.temp
                ' Here waarde is grams of water per kilogram added at constant temperature:
                ' outside air at 6 g/kg with waarde 3 gives 9 g/kg.
                obj_unit1.abs_vocht = obj_buiten.abs_vocht + obj_unit1.waarde
                obj_unit1.ntb = 0
                '---------- 10
                obj_unit1.rel_vocht = 0
                '---------- 20
                obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                'condensatie
                If obj_unit1.rel_vocht >= 1 Then
                    obj_unit1.abs_vocht = 0
                    obj_unit1.rel_vocht = 1
                    obj_unit1.ntb = 0
                    '##########"
                    obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                End If
            Case "bev_water"
                With obj_buiten
                    ' The outside air is recalculated first, and dp is copied right after. The dp
                    ' present at that moment becomes both the outside dew point and the floor used
                    ' at the end of this branch.
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                'benodigd voor koeltoren berekening
                obj_buiten.dauwpunt = dp
                ' dauwpunt_aanvoerlucht is shared, and the bev_water branch of berekening_unit_2
                ' also overwrites it, so the unit calculated last sets its value.
                dauwpunt_aanvoerlucht = dp
                obj_unit1.temp = obj_buiten.temp
                obj_unit1.abs_vocht = obj_buiten.abs_vocht + obj_unit1.waarde
                obj_unit1.ntb = 0
                '---------- 10
                obj_unit1.rel_vocht = 0
                '---------- 20
                obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                ' The temperature is only recomputed above 0 °C, with a positive waarde and
                ' unsaturated outside air. Otherwise it stays at the outside temperature.
                If obj_unit1.temp > 0 Then
                    If obj_unit1.waarde > 0 And obj_buiten.rel_vocht < 1 Then
                        ' Solves h = 1.006·t + x·(2500.6 + 1.864·t) for t, keeping the outside
                        ' enthalpy while the moisture rises (x is abs_vocht/1000). For example, h
                        ' = 40 and abs_vocht = 8 give (40 − 20.005) / 1.0209 ≈ 19.59 °C.
                        unit_1_nieuw_temp = (obj_buiten.enthalpie - ((obj_unit1.abs_vocht / 1000) * 2500.6)) / (1.006 + (obj_unit1.abs_vocht / 1000) * 1.864)
                        If unit_1_nieuw_temp > 0 Then
                            obj_unit1.temp = unit_1_nieuw_temp
                        Else
                            ' A non-positive result is clamped to 0 °C before the state is
                            ' recalculated.
                            obj_unit1.temp = 0
                        End If
                        obj_unit1.ntb = 0
                        obj_unit1.rel_vocht = 0
                        obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                    Else
                        obj_unit1.temp = obj_buiten.temp
                    End If
                End If
                'condensatie
                If obj_unit1.rel_vocht >= 1 Then
                    obj_unit1.abs_vocht = 0
                    obj_unit1.rel_vocht = 1
                    obj_unit1.ntb = 0
                    '##########"
                    obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                End If
                With obj_unit1
                    ' Cooling by evaporation may not go below the dew point. With a dew point of 8
                    ' °C and a computed 6 °C, the unit is set to 8 °C and saturated.
                    If .temp < dauwpunt_aanvoerlucht Then
                        .temp = dauwpunt_aanvoerlucht
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
            Case "ventilator"
                obj_unit1.temp = obj_buiten.temp
                obj_unit1.abs_vocht = obj_buiten.abs_vocht
                ' For the ventilator, waarde is added to the pressure in mBar: 1013 with waarde 5
                ' gives 1018 mBar, shown elsewhere as 500 Pa.
                obj_unit1.luchtdruk = obj_buiten.luchtdruk + obj_unit1.waarde
                obj_unit1.ntb = 0
                '---------- 10
                obj_unit1.rel_vocht = 0
                '---------- 20
                obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                'condensatie
                If obj_unit1.rel_vocht >= 1 Then
                    obj_unit1.abs_vocht = 0
                    obj_unit1.rel_vocht = 1
                    obj_unit1.ntb = 0
                    '##########"
                    obj_unit1.berekening(obj_unit1.luchtdruk, obj_unit1.temp, obj_unit1.rel_vocht, obj_unit1.abs_vocht, obj_unit1.ntb, obj_unit1.enthalpie)
                End If
            Case "leeg"
                ' Leeg passes the incoming air through unchanged without calling berekening. Its
                ' status is not in the condensate cases, so condens stays 0 even for saturated
                ' input.
                obj_unit1.temp = obj_buiten.temp
                obj_unit1.rel_vocht = obj_buiten.rel_vocht
                obj_unit1.abs_vocht = obj_buiten.abs_vocht
                obj_unit1.enthalpie = obj_buiten.enthalpie
                obj_unit1.luchtdruk = obj_buiten.luchtdruk
        End Select
        ' Condensate is the moisture expected minus the moisture that remains. With 10 g/kg
        ' outside, steam waarde 5 and 12 g/kg left after saturation, condens = 10 + 5 − 12 = 3
        ' g/kg.
        If obj_unit1.rel_vocht >= 1 Then
            Select Case obj_unit1.status
                Case "bev_stoom", "bev_water"
                    obj_unit1.condens = obj_buiten.abs_vocht + obj_unit1.waarde - obj_unit1.abs_vocht
                Case "koelen", "ventilator"
                    obj_unit1.condens = obj_buiten.abs_vocht - obj_unit1.abs_vocht
            End Select
        End If
        '############################################################################################################################################################
        obj_varunit1.temp = obj_unit1.temp
        ' The state is mirrored into obj_varunit1. Its condens is written only after conversion to
        ' kg/h below.
        obj_varunit1.abs_vocht = obj_unit1.abs_vocht
        obj_varunit1.luchtdruk = obj_unit1.luchtdruk
        obj_varunit1.rel_vocht = obj_unit1.rel_vocht
        'lbls
        Lbl_UNIT1_T.Text = Math.Round(obj_unit1.temp, 2) & " 'C"
        ' rel_vocht is held as a fraction from 0 to 1 and multiplied by 100 only for display.
        Lbl_UNIT1_rv.Text = Math.Round(obj_unit1.rel_vocht * 100, 2) & " %RV"
        Lbl_UNIT1_abs.Text = Math.Round(obj_unit1.abs_vocht, 2) & " g/kg"
        Lbl_UNIT1_ekj.Text = Math.Round(obj_unit1.enthalpie, 2) & " kJ"
        Lbl_UNIT1_ld.Text = obj_unit1.luchtdruk & " mBar"
        Lbl_UNIT1_Con.Text = Math.Round(obj_unit1.condens, 2) & " g/kg"
        ' Dividing by 1000 turns grams into kilograms. With b_massa_h 5000 and 3 g/kg this gives
        ' 15 kg/h.
        obj_varunit1.condens = ((b_massa_h / 1000) * obj_unit1.condens)
        Lbl_vUNIT1_Con.Text = Math.Round(obj_varunit1.condens, 2) & " kg/h"
    End Sub

    ''' <summary>
    ''' Reconfigures HScrollBar2 for the chosen unit 2 status and derives waarde as Value/10. It
    ''' then recalculates from unit 2 onward. Unit 1 is not recalculated here, so unit 2 uses
    ''' whatever obj_unit1 currently holds.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox2.SelectedIndexChanged
        Select Case ComboBox2.SelectedIndex
            Case 0
                obj_unit2.status = "koelen"
                hsb_varunit2.Visible = False
                unit2_pic.Image = koelen.Image
                unit2_pic.Visible = True
                HScrollBar2.Enabled = True
                ' Koelen spans −40 to 0, meaning −4.0 to 0 °C, with a default of −1.0 °C.
                HScrollBar2.Minimum = -40
                HScrollBar2.Maximum = 0
                HScrollBar2.SmallChange = 10
                ' With LargeChange 1, the WinForms scroll bar can reach its Maximum by user
                ' scrolling, since the reachable top is Maximum − LargeChange + 1.
                HScrollBar2.LargeChange = 1
                HScrollBar2.Value = -10
                obj_unit2.waarde = HScrollBar2.Value / 10
                Lbl_UNIT_2_WAARDE.Text = obj_unit2.waarde & " 'C"
            Case 1
                obj_unit2.status = "verwarmen"
                hsb_varunit2.Visible = False
                unit2_pic.Image = verwarmen.Image
                HScrollBar2.Enabled = True
                HScrollBar2.Minimum = 0
                ' Verwarmen spans 0 to 7.0 °C, with a default of 2.0 °C.
                HScrollBar2.Maximum = 70
                HScrollBar2.SmallChange = 10
                HScrollBar2.LargeChange = 1
                HScrollBar2.Value = 20
                obj_unit2.waarde = HScrollBar2.Value / 10
                Lbl_UNIT_2_WAARDE.Text = obj_unit2.waarde & " 'C"
            Case 2
                obj_unit2.status = "bev_stoom"
                hsb_varunit2.Visible = False
                unit2_pic.Image = bevochtigen.Image
                HScrollBar2.Enabled = True
                HScrollBar2.Minimum = 0
                ' Steam humidification spans 0 to 5.0 g/kg, with a default of 1.0 g/kg.
                HScrollBar2.Maximum = 50
                HScrollBar2.SmallChange = 10
                HScrollBar2.LargeChange = 1
                HScrollBar2.Value = 10
                obj_unit2.waarde = HScrollBar2.Value / 10
                Lbl_UNIT_2_WAARDE.Text = obj_unit2.waarde & " g/kg"
            Case 3
                obj_unit2.status = "bev_water"
                hsb_varunit2.Visible = False
                unit2_pic.Image = bevochtigen.Image
                HScrollBar2.Enabled = True
                HScrollBar2.Minimum = 0
                ' Water humidification spans 0 to 2.0 g/kg and starts at its maximum of 2.0 g/kg.
                HScrollBar2.Maximum = 20
                HScrollBar2.SmallChange = 10
                HScrollBar2.LargeChange = 1
                HScrollBar2.Value = 20
                obj_unit2.waarde = HScrollBar2.Value / 10
                Lbl_UNIT_2_WAARDE.Text = obj_unit2.waarde & " g/kg"
            Case 4
                obj_unit2.status = "ventilator"
                ' The extra scroll bar hsb_varunit2 is shown only for the ventilator status and
                ' hidden by every other case.
                hsb_varunit2.Visible = True
                unit2_pic.Image = ventilator.Image
                HScrollBar2.Enabled = True
                HScrollBar2.Minimum = 0
                ' The ventilator spans 0 to 200 mBar. The label multiplies waarde by 100 to show
                ' Pa, so the default Value 50 gives 5 mBar, shown as 500 Pa.
                HScrollBar2.Maximum = 2000
                HScrollBar2.Value = 50
                HScrollBar2.SmallChange = 1
                HScrollBar2.LargeChange = 1
                obj_unit2.waarde = HScrollBar2.Value / 10
                Lbl_UNIT_2_WAARDE.Text = (obj_unit2.waarde * 100) & " Pa"
            Case 5
                obj_unit2.status = "leeg"
                hsb_varunit2.Visible = False
                unit2_pic.Image = leeg.Image
                ' Value 0 lies inside every range set by the other cases. The value is set before
                ' the bar is disabled, and waarde is forced to 0 so leeg passes the air through.
                HScrollBar2.Value = 0
                obj_unit2.waarde = 0
                HScrollBar2.Enabled = False
                Lbl_UNIT_2_WAARDE.Text = ""
        End Select
        ' The order matters: unit 3 reads unit 2's fresh result, unit 4 reads unit 3's, and
        ' var_units runs after all of them.
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub


    ''' <summary>
    ''' Recalculates unit 1 first so unit 2 starts from an up-to-date obj_unit1. Then it takes the
    ''' new waarde from the bar.
    ''' </summary>
    Private Sub HScrollBar2_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar2.Scroll
        berekening_unit_1()
        ' waarde must be refreshed before berekening_unit_2 runs, or unit 2 would use the previous
        ' bar position.
        obj_unit2.waarde = HScrollBar2.Value / 10
        Select Case ComboBox2.SelectedIndex
            Case 0, 1
                Lbl_UNIT_2_WAARDE.Text = (HScrollBar2.Value / 10) & " 'C"
            Case 2, 3
                Lbl_UNIT_2_WAARDE.Text = (HScrollBar2.Value / 10) & " g/kg"
            Case 4
                ' Value·10 equals waarde·100, matching the Pa label the combo handler writes.
                Lbl_UNIT_2_WAARDE.Text = (HScrollBar2.Value * 10) & " Pa"
        End Select
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub

    ''' <summary>
    ''' Applies the same status rules as berekening_unit_1, but takes obj_unit1 as its inlet instead
    ''' of the outside air.
    ''' </summary>
    Public Sub berekening_unit_2()
        obj_unit2.condens = 0
        obj_unit2.luchtdruk = obj_unit1.luchtdruk
        Select Case obj_unit2.status
            Case "koelen", "verwarmen"
                obj_unit2.abs_vocht = obj_unit1.abs_vocht
                obj_unit2.temp = obj_unit1.temp + obj_unit2.waarde
                obj_unit2.ntb = 0
                '---------- 10
                obj_unit2.rel_vocht = 0
                '---------- 20
                obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                'condensatie
                If obj_unit2.rel_vocht >= 1 Then
                    obj_unit2.abs_vocht = 0
                    obj_unit2.rel_vocht = 1
                    obj_unit2.ntb = 0
                    '##########"
                    obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                End If
            Case "bev_stoom"
                obj_unit2.temp = obj_unit1.temp
                obj_unit2.abs_vocht = obj_unit1.abs_vocht + obj_unit2.waarde
                obj_unit2.ntb = 0
                '---------- 10
                obj_unit2.rel_vocht = 0
                '---------- 20
                obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                'condensatie
                If obj_unit2.rel_vocht >= 1 Then
                    obj_unit2.abs_vocht = 0
                    obj_unit2.rel_vocht = 1
                    obj_unit2.ntb = 0
                    '##########"
                    obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                End If
            Case "bev_water"
                ' Water humidification first rewrites obj_unit1: it zeroes rel_vocht and ntb and
                ' reruns its berekening. Unit 1's fields are recalculated as a side effect before
                ' unit 2 reads them.
                With obj_unit1
                    .rel_vocht = 0
                    .ntb = 0
                    .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                End With
                obj_unit1.dauwpunt = dp
                dauwpunt_aanvoerlucht = dp
                obj_unit2.temp = obj_unit1.temp
                obj_unit2.abs_vocht = obj_unit1.abs_vocht + obj_unit2.waarde
                obj_unit2.ntb = 0
                '---------- 10
                obj_unit2.rel_vocht = 0
                '---------- 20
                obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                If obj_unit2.temp > 0 Then
                    If obj_unit2.waarde > 0 And obj_unit1.rel_vocht < 1 Then
                        ' Uses the same constant-enthalpy solution as unit 1, but with unit 1's
                        ' enthalpy as the inlet value.
                        unit_2_nieuw_temp = (obj_unit1.enthalpie - ((obj_unit2.abs_vocht / 1000) * 2500.6)) / (1.006 + (obj_unit2.abs_vocht / 1000) * 1.864)
                        If unit_2_nieuw_temp > 0 Then
                            obj_unit2.temp = unit_2_nieuw_temp
                        Else
                            obj_unit2.temp = 0
                        End If
                        obj_unit2.ntb = 0
                        obj_unit2.rel_vocht = 0
                        obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                    Else
                        obj_unit2.temp = obj_unit1.temp
                    End If
                End If
                'condensatie
                If obj_unit2.rel_vocht >= 1 Then
                    obj_unit2.abs_vocht = 0
                    obj_unit2.rel_vocht = 1
                    obj_unit2.ntb = 0
                    '##########"
                    obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                End If
                With obj_unit2
                    ' The same dew-point floor applies, using the dp captured from unit 1 just
                    ' above.
                    If .temp < dauwpunt_aanvoerlucht Then
                        .temp = dauwpunt_aanvoerlucht
                        .abs_vocht = 0
                        .rel_vocht = 1
                        .ntb = 0
                        .berekening(.luchtdruk, .temp, .rel_vocht, .abs_vocht, .ntb, .enthalpie)
                    End If
                End With
            Case "ventilator"
                obj_unit2.temp = obj_unit1.temp
                obj_unit2.abs_vocht = obj_unit1.abs_vocht
                obj_unit2.luchtdruk = obj_unit1.luchtdruk + obj_unit2.waarde
                obj_unit2.ntb = 0
                '---------- 10
                obj_unit2.rel_vocht = 0
                '---------- 20
                obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                'condensatie
                If obj_unit2.rel_vocht >= 1 Then
                    obj_unit2.abs_vocht = 0
                    obj_unit2.rel_vocht = 1
                    obj_unit2.ntb = 0
                    '##########"
                    obj_unit2.berekening(obj_unit2.luchtdruk, obj_unit2.temp, obj_unit2.rel_vocht, obj_unit2.abs_vocht, obj_unit2.ntb, obj_unit2.enthalpie)
                End If
            Case "leeg"
                obj_unit2.temp = obj_unit1.temp
                obj_unit2.rel_vocht = obj_unit1.rel_vocht
                obj_unit2.abs_vocht = obj_unit1.abs_vocht
                obj_unit2.enthalpie = obj_unit1.enthalpie
                obj_unit2.luchtdruk = obj_unit1.luchtdruk
        End Select
        ' Condensate is measured against unit 1's moisture instead of the outside air.
        If obj_unit2.rel_vocht >= 1 Then
            Select Case obj_unit2.status
                Case "bev_stoom", "bev_water"
                    obj_unit2.condens = obj_unit1.abs_vocht + obj_unit2.waarde - obj_unit2.abs_vocht
                Case "koelen", "ventilator"
                    obj_unit2.condens = obj_unit1.abs_vocht - obj_unit2.abs_vocht
            End Select
        End If
        '############################################################################################################################################################
        obj_varunit2.temp = obj_unit2.temp
        obj_varunit2.abs_vocht = obj_unit2.abs_vocht
        obj_varunit2.luchtdruk = obj_unit2.luchtdruk
        obj_varunit2.rel_vocht = obj_unit2.rel_vocht
        'lbls
        Lbl_UNIT2_TEmp.Text = Math.Round(obj_unit2.temp, 2) & " 'C"
        Lbl_UNIT2_rv.Text = Math.Round(obj_unit2.rel_vocht * 100, 2) & " %RV"
        Lbl_UNIT2_abs.Text = Math.Round(obj_unit2.abs_vocht, 2) & " g/kg"
        Lbl_UNIT2_ekj.Text = Math.Round(obj_unit2.enthalpie, 2) & " kJ"
        Lbl_UNIT2_ld.Text = obj_unit2.luchtdruk & " mBar"
        Lbl_UNIT2_Con.Text = Math.Round(obj_unit2.condens, 2) & " g/kg"
        ' Converts unit 2's g/kg condensate to kg/h with the same b_massa_h factor as unit 1.
        obj_varunit2.condens = ((b_massa_h / 1000) * obj_unit2.condens)
        Lbl_vUNIT2_Con.Text = Math.Round(obj_varunit2.condens, 2) & " kg/h"
    End Sub

End Class
