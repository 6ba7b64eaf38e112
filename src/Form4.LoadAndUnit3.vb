' Sets up the mixed-air unit form and reacts to the controls for unit 3 and to the COP bars of
' units 3 to 5. On load it works out the outside air pressure from the altitude bar and hides the
' template images and click points. It computes the outdoor air and unit 6 air states with
' berekening, derives supply, recirculation, outdoor and exhaust flows from the flow and damper
' bars, fills the graph origin table and fills the combo lists in the language chosen by taal. The
' combo items must exist before SelectedIndex is set, because setting it raises the unit 3 change
' handler below. That handler sets the unit 3 bar range, picture and labels, and the scroll
' handlers then copy bar values divided by 10 into the shared obj_munit objects.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Altitude comes straight from the bar in metres; pressure drops 1 mBar per 9.6 m from
        ' 1013, rounded to one decimal, e.g. 480 m gives 1013 - 50 = 963.0 mBar.
        obj_buiten.hoogte = hsb_mb_ld.Value
        obj_buiten.luchtdruk = Math.Round(1013 - obj_buiten.hoogte / 9.6, 1)

        ' The window title shows the altitude and the derived outdoor pressure, so it must follow
        ' the two lines above.
        Me.Text = str_versie & "Mixed_air_units" & "         " & str_hoogte & " " & obj_buiten.hoogte & "  M" & "        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "
        lbl_e_input2.Visible = False

        ' Pomp
        mpomp.Visible = False


        ' Warmtepomp 
        warmtepomp.Visible = False

        ' warmtewiel
        mwarmtewiel.Visible = False

        'verwarmen
        mverwarmen.Visible = False

        'koelen
        mkoelen.Visible = False

        'bevochtigen
        mbevochtigen.Visible = False

        'ventilator
        mventilator.Visible = False


        'condensatie
        mcondens_a.Visible = False

        mcondens_b.Visible = False

        mcondens_c.Visible = False

        'regelingen
        sellero_a.Visible = False
        sellero_b.Visible = False

        ' Warmte wisselaar
        warmtewiel_a.Visible = False
        warmtewiel_b.Visible = False

        warmtepomp_2.Visible = False
        heatexchange.Visible = False

        ' Drawing is called once here, after the template images are hidden, and again at the end
        ' once the combo boxes have their selections.
        teken_model_wtw()
        ' Klikpunten invisible
        pbx_munit1_c.Visible = False
        pbx_munit2b_c.Visible = False
        pbx_munit3_c.Visible = False
        pbx_munit4_c.Visible = False
        pbx_munit5_c.Visible = False
        pbx_munit7a_c.Visible = False
        pbx_min.Visible = False
        pbx_plus.Visible = False

        ' de luchtdruk in de objecten invullen / standaard luchtdruk veronderstellen. 

        obj_munit1a.luchtdruk = 1013
        obj_munit1b.luchtdruk = 1013
        obj_munit2a.luchtdruk = 1013
        obj_munit2b.luchtdruk = 1013
        obj_munit3a.luchtdruk = 1013
        obj_munit3b.luchtdruk = 1013
        obj_munit4b.luchtdruk = 1013
        obj_munit5b.luchtdruk = 1013
        obj_munit6a.luchtdruk = 1013
        obj_munit6b.luchtdruk = 1013
        obj_munit7a.luchtdruk = 1013
        obj_munit7b.luchtdruk = 1013
        obj_munit8.luchtdruk = 1013
        obj_wtw_a.luchtdruk = 1013
        obj_wtw_b.luchtdruk = 1013

        ' berekening start index unit 1 A; buitenlucht
        obj_buiten.temp = hsb_mb_t.Value / 10
        obj_buiten.rel_vocht = hsb_mb_rv.Value / 100
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_munit1a.ntb, obj_buiten.enthalpie)
        mbuitenunit.Text = str_buitenunit
        fra_unit8.Text = str_afvoerunit

        Call tekst_bunit()

        ' Unit 6 inlet air is read from its own bars with the same scaling as the outdoor air.
        obj_munit6a.temp = hsb_unit6_t.Value / 10
        obj_munit6a.rel_vocht = hsb_unit6_rv.Value / 100
        ' Absolute humidity and ntb are zeroed so nothing left from earlier is passed into
        ' berekening.
        obj_munit6a.abs_vocht = 0
        obj_munit6a.ntb = 0

        ' The labels straight after this call read abs_vocht and enthalpie, so these are the
        ' results the calculation fills in from pressure, temperature and relative humidity.
        obj_munit6a.berekening(obj_munit6a.luchtdruk, obj_munit6a.temp, obj_munit6a.rel_vocht, obj_munit6a.abs_vocht, obj_munit6a.ntb, obj_munit6a.enthalpie)
        Lbl_UNIT6a_T.Text = obj_munit6a.temp & " 'C"
        Lbl_UNIT6a_abs.Text = Math.Round(obj_munit6a.abs_vocht, 2) & " g/kg "
        Lbl_UNIT6a_ekj.Text = Math.Round(obj_munit6a.enthalpie, 2) & " kJ"

        ' The setpoints are taken unscaled here; the unit 3 change handler raised later in this
        ' method overwrites obj_munit3b.waarde with Value / 10.
        obj_munit3b.waarde = hsb_unit3_w.Value
        obj_munit4b.waarde = hsb_unit4_w.Value
        obj_munit5b.waarde = hsb_unit5_w.Value
        Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " C"
        Lbl_mUNIT_4_WAARDE.Text = obj_munit4b.waarde & " C"
        Lbl_mUNIT_5_WAARDE.Text = obj_munit5b.waarde & " g/Kg"
        wtw_rendement = Hsb_wtw_w.Value
        ' The damper bar gives the recirculation percentage, so the label shows the outdoor share,
        ' e.g. 30 gives 70%.
        lbl_klep_servo.Text = (100 - hsb_kleppen.Value) & "%"
        lbl_wtw_waarde.Text = wtw_rendement
        Lbl_UNIT6a_T.Text = hsb_unit6_t.Value / 10 & " 'C"
        Lbl_UNIT6a_rv.Text = Math.Round(obj_munit6a.rel_vocht, 2) * 100 & " %"
        ' The flow bar is in tenths of kg/s, e.g. 50 gives 5 kg/s of supply air.
        qm_toev = hsb_flow.Value / 10
        fra_qm_toev.Text = qm_toev & " kg /s"
        ' Damper percent / 100 times flow / 10 is folded into / 1000, e.g. damper 30 and flow 50
        ' give 1.5 kg/s recirculated.
        qm_rec = hsb_kleppen.Value / 1000 * hsb_flow.Value
        lbl_qm_rec.Text = qm_rec & " kg/s"
        ' The complementary share is outdoor air, e.g. 70 / 1000 * 50 = 3.5 kg/s, so recirculated
        ' plus outdoor equals the supply flow.
        qm_buit = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value
        lbl_qm_buit.Text = qm_buit & " kg /s"
        ' Mass flow is turned into volume using 1.2 kg/m³ for air, e.g. 3.5 kg/s gives 2.92 m³/s
        ' and 10500 m³/h.
        lbl_qm_buit_m3.Text = Math.Round(qm_buit / 1.2, 2) & " m³/s"
        lbl_qm_buit_m3_h.Text = Math.Round(qm_buit / 1.2 * 3600, 2) & " m³/h"
        ' Exhaust uses the same formula as outdoor air, so the amount extracted always matches the
        ' fresh air taken in.
        qm_afv = (100 - hsb_kleppen.Value) / 1000 * hsb_flow.Value  ' kg/s
        lbl_qm_afv.Text = qm_afv & " kg /s"
        lbl_qm_afv_m3.Text = Math.Round(qm_afv / 1.2, 2) & " m³/s"
        lbl_qm_afv_m3_h.Text = Math.Round(qm_afv / 1.2 * 3600, 2) & " m³/h"
        ' With 5 kg/s of supply air this gives 4.17 m³/s and 15000 m³/h.
        qm_toev_m3 = Math.Round(qm_toev / 1.2, 2)
        qm_toev_m3_h = Math.Round(qm_toev / 1.2 * 3600, 2)
        Lbl_qm_toev_m3.Text = qm_toev_m3 & " m³/s"
        Lbl_qm_toev_m3_h.Text = qm_toev_m3_h & " m³/h"
        ' COP bars hold tenths, e.g. 35 gives a COP of 3.5; the label stays hidden until the heat
        ' pump function is chosen for that unit.
        obj_munit3b.cop = hsb_unit3_w_cop.Value / 10
        Lbl_mUNIT_3_W_cop.Text = "cop=" & hsb_unit3_w_cop.Value / 10
        Lbl_mUNIT_3_W_cop.Visible = False

        obj_munit4b.cop = hsb_unit4_w_cop.Value / 10
        Lbl_mUNIT_4_W_cop.Text = "cop=" & hsb_unit4_w_cop.Value / 10
        Lbl_mUNIT_4_W_cop.Visible = False

        obj_munit5b.cop = hsb_unit5_w_cop.Value / 10
        Lbl_mUNIT_5_W_cop.Text = "cop=" & hsb_unit5_w_cop.Value / 10
        Lbl_mUNIT_5_W_cop.Visible = False

        obj_wtw_b.cop = Hsb_wtw_w_cop.Value / 10

        ' temperatuur uitgang wtw  = invoer temperatuur aansluiting 6
        obj_munit7b.temp = obj_munit6a.temp

        ' temperatuur grafieken invullen     (temperatuur graph 6 begint bij 1 != 0graden C)
        'org(i, 1)=startwaarde x-as

        For i = 1 To 5 'temp graph35
            org(i, 1) = 2
            org(i, 2) = i * 10
            org(i, 3) = 30
            org(i, 4) = (i * 10) + 5
        Next
        ' Rows 6 to 11 put the step in columns 1 and 3 and fix columns 2 and 4 at 1 and 21, e.g.
        ' row 6 holds 10, 1, 15, 21.
        For i = 6 To 11 '  temp graph 6
            org(i, 1) = ((i - 5) * 10)
            org(i, 2) = 1
            org(i, 3) = ((i - 5) * 10) + 5
            org(i, 4) = 21
        Next

        ' taal 0, 1 and 2 fill Dutch, English and German lists in the same order (cool, heat,
        ' steam, water, fan, heat pump, empty), so the index cases in the handlers hold in every
        ' language; any other taal leaves the lists empty, and the SelectedIndex assignments below
        ' would then throw ArgumentOutOfRangeException.
        Select Case taal
            Case 0
                Cbo_unit3.Items.Add("Koelen")
                Cbo_unit3.Items.Add("Verwarmen")
                Cbo_unit3.Items.Add("Bev:stoom")
                Cbo_unit3.Items.Add("Bev:water")
                Cbo_unit3.Items.Add("Ventilator")
                Cbo_unit3.Items.Add("Warmtepomp")
                Cbo_unit3.Items.Add("Leeg")
                Cbo_unit4.Items.Add("Koelen")
                Cbo_unit4.Items.Add("Verwarmen")
                Cbo_unit4.Items.Add("Bev:stoom")
                Cbo_unit4.Items.Add("Bev:water")
                Cbo_unit4.Items.Add("Ventilator")
                Cbo_unit4.Items.Add("Warmtepomp")
                Cbo_unit4.Items.Add("Leeg")
                Cbo_unit5.Items.Add("Koelen")
                Cbo_unit5.Items.Add("Verwarmen")
                Cbo_unit5.Items.Add("Bev:stoom")
                Cbo_unit5.Items.Add("Bev:water")
                Cbo_unit5.Items.Add("Ventilator")
                Cbo_unit5.Items.Add("Warmtepomp")
                Cbo_unit5.Items.Add("Leeg")
            Case 1
                Cbo_unit3.Items.Add("Cool")
                Cbo_unit3.Items.Add("Heating")
                Cbo_unit3.Items.Add("Hum:steam")
                Cbo_unit3.Items.Add("Hum:water")
                Cbo_unit3.Items.Add("Ventilator")
                Cbo_unit3.Items.Add("heatpump")
                Cbo_unit3.Items.Add("Empty")
                Cbo_unit4.Items.Add("Cool")
                Cbo_unit4.Items.Add("Heating")
                Cbo_unit4.Items.Add("Hum:steam")
                Cbo_unit4.Items.Add("Hum:water")
                Cbo_unit4.Items.Add("Ventilator")
                Cbo_unit4.Items.Add("Heatpump")
                Cbo_unit4.Items.Add("Empty")
                Cbo_unit5.Items.Add("cool")
                Cbo_unit5.Items.Add("heating")
                Cbo_unit5.Items.Add("Hum:steam")
                Cbo_unit5.Items.Add("Hum:water")
                Cbo_unit5.Items.Add("Ventilator")
                Cbo_unit5.Items.Add("Heatpump")
                Cbo_unit5.Items.Add("Empty")
            Case 2
                Cbo_unit3.Items.Add("Kühlen")
                Cbo_unit3.Items.Add("Erwärmung")
                Cbo_unit3.Items.Add("Bef:Dampf")
                Cbo_unit3.Items.Add("Bef:Wasser")
                Cbo_unit3.Items.Add("ventilator")
                Cbo_unit3.Items.Add("Wärmepump")
                Cbo_unit3.Items.Add("Leer")
                Cbo_unit4.Items.Add("Kühlen")
                Cbo_unit4.Items.Add("Erwärmung")
                Cbo_unit4.Items.Add("Bef:Dampf")
                Cbo_unit4.Items.Add("Bef:Wasser")
                Cbo_unit4.Items.Add("ventilator")
                Cbo_unit4.Items.Add("Wärmepump")
                Cbo_unit4.Items.Add("Leer")
                Cbo_unit5.Items.Add("Kühlen")
                Cbo_unit5.Items.Add("Erwärmung")
                Cbo_unit5.Items.Add("Bef:Dampf")
                Cbo_unit5.Items.Add("Bef:Wasser")
                Cbo_unit5.Items.Add("ventilator")
                Cbo_unit5.Items.Add("Wärmepump")
                Cbo_unit5.Items.Add("Leer")
        End Select

        ' The heat recovery list has nine entries in the same order for each language, so index 0
        ' means the same type in all three.
        Select Case taal
            Case 0
                Cbo_wtw_k.Items.Add("Twincool ")
                Cbo_wtw_k.Items.Add("Kruisstroomwisselaar ")
                Cbo_wtw_k.Items.Add("Warmtewiel ")
                Cbo_wtw_k.Items.Add("Sellero ")
                Cbo_wtw_k.Items.Add("Warmtepomp ")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtewisselaar ")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtew. hoog rendement")
                Cbo_wtw_k.Items.Add("Warmtepomp & warmtew. & Adiabatische koeling ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")

            Case 1
                Cbo_wtw_k.Items.Add("twincool ")
                Cbo_wtw_k.Items.Add("Crossflow ")
                Cbo_wtw_k.Items.Add("Heatwheel ")
                Cbo_wtw_k.Items.Add("Sellero ")
                Cbo_wtw_k.Items.Add("Heatpump ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger efficient ")
                Cbo_wtw_k.Items.Add("Heatpump & heatexchanger & Adiab.Cooling ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")
            Case 2
                Cbo_wtw_k.Items.Add("twincool ")
                Cbo_wtw_k.Items.Add("Kreuzverflussiger ")
                Cbo_wtw_k.Items.Add("Wärmerad ")
                Cbo_wtw_k.Items.Add("Sellero ")
                Cbo_wtw_k.Items.Add("Wärmepump ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruckgewin ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruck.& efficient ")
                Cbo_wtw_k.Items.Add("Wärmepump & Wärmeruck & Adiab.Kühlen ")
                Cbo_wtw_k.Items.Add("Evmelor_dehumidification_before_heat_cold_regain ")
        End Select


        ' Each assignment raises SelectedIndexChanged; unit 3 starts as heating, unit 4 as water
        ' humidifier and unit 5 as fan.
        Cbo_unit3.SelectedIndex = 1
        Cbo_unit4.SelectedIndex = 3
        Cbo_unit5.SelectedIndex = 4

        Cbo_wtw_k.SelectedIndex = 0
        ' Drawn again now that the heat recovery type and unit functions are set.
        teken_model_wtw()
    End Sub


    ''' <summary>
    ''' Rotates point (X, Y) around centre (xd, yd) by alpha in radians and returns the result
    ''' through the ByRef outputs, e.g. (1, 0) around (0, 0) by pi/2 gives about (0, 1); ax, ay, xr
    ''' and yr are not local, so they are overwritten on each call.
    ''' </summary>
    Sub roteren(ByVal X, ByVal Y, ByVal xd, ByVal yd, ByVal alpha, ByRef xnieuw, ByRef ynieuw)
        ax = X - xd
        ay = Y - yd
        xr = (ax * Math.Cos(alpha)) - (ay * Math.Sin(alpha))
        yr = (ay * Math.Cos(alpha)) + (ax * Math.Sin(alpha))
        xnieuw = xr + xd
        ynieuw = yr + yd

    End Sub

    ''' <summary>
    ''' Each function sets obj_munit3b.status, the picture and the bar range; the bar value is
    ''' divided by 10 wherever it is used.
    ''' </summary>
    Private Sub Cbo_unit3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cbo_unit3.SelectedIndexChanged

        Select Case Cbo_unit3.SelectedIndex
            Case 0 'koelen
                obj_munit3b.status = "koelen"
                munit3_pic.Width = 32
                ' Centres the picture in the frame, e.g. frame width 100 and picture 32 give Left
                ' = 50 - 16 = 34.
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mkoelen.Image
                hsb_unit3_w.Enabled = True
                ' Minimum and Maximum are set before Value so the default lies inside the new
                ' range; cooling covers -4.0 to 0.0 °C and starts at -1.0.
                hsb_unit3_w.Minimum = -40
                hsb_unit3_w.Maximum = 0
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 1
                hsb_unit3_w.Value = -10
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " 'C"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            Case 1 ' verwarmen
                obj_munit3b.status = "verwarmen"
                munit3_pic.Width = 32
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mverwarmen.Image
                hsb_unit3_w.Enabled = True
                ' Heating covers 0.0 to 5.0 °C and starts at 2.0.
                hsb_unit3_w.Minimum = 0
                hsb_unit3_w.Maximum = 50
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 1
                hsb_unit3_w.Value = 20
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " 'C"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            ' Steam and water humidifying share one case and one range, 0.0 to 5.0 g/kg, starting
            ' at 0.1.
            Case 2, 3 'bev stoom-water
                obj_munit3b.status = "bevochtigen"
                munit3_pic.Width = 32
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mbevochtigen.Image
                hsb_unit3_w.Enabled = True
                hsb_unit3_w.Minimum = 0
                hsb_unit3_w.Maximum = 50
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 1
                hsb_unit3_w.Value = 1
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " g/kg"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            Case 4 'ventilator
                obj_munit3b.status = "ventilator"
                munit3_pic.Width = 32
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mventilator.Image
                hsb_unit3_w.Enabled = True
                ' The fan setting covers -20.0 to 20.0 mB and starts at 0.5.
                hsb_unit3_w.Minimum = -200
                hsb_unit3_w.Maximum = 200
                hsb_unit3_w.SmallChange = 1
                hsb_unit3_w.LargeChange = 1
                hsb_unit3_w.Value = 5
                obj_munit3b.waarde = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3b.waarde & " mB"
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                hsb_unit3_w.Dock = DockStyle.Bottom
                hsb_unit3_w_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False

            Case 5 ' warmtepomp + cop value ####################################################################################
                obj_munit3b.status = "warmtepomp"
                ' Only this mode shows the COP label, COP bar and fra_unit3_kw frame, and the
                ' picture is 64 wide instead of 32.
                Lbl_mUNIT_3_WAARDE.Left = 1
                Lbl_mUNIT_3_W_cop.Visible = True
                fra_unit3_kw.Visible = True

                hsb_unit3_w_cop.Visible = True
                munit3_pic.Image = warmtepomp.Image
                munit3_pic.Width = 64
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                ' The bar is undocked and narrowed to make room for the COP controls; it covers
                ' 5.0 to 30.0 °C and starts at 5.0.
                With hsb_unit3_w ' waarde aansluiting 1 is een resultaat van de instelwaarde
                    .Enabled = True
                    .Visible = True
                    .SmallChange = 1
                    .LargeChange = 1
                    .Dock = DockStyle.None
                    .Width = 40
                    .Minimum = 50
                    .Maximum = 300
                    .Value = 50
                End With
                ' In heat pump mode the bar sets the unit 3a temperature rather than
                ' obj_munit3b.waarde.
                obj_munit3a.temp = hsb_unit3_w.Value / 10
                Lbl_mUNIT_3_WAARDE.Text = obj_munit3a.temp & " 'C"

            ' Empty clears the setpoint and label and disables the bar at 0, so it cannot be moved
            ' until another function is chosen.
            Case 6 '"leeg"
                obj_munit3b.status = "leeg"
                munit3_pic.Width = 32
                munit3_pic.Left = 0.5 * munit3.Width - 0.5 * munit3_pic.Width
                munit3_pic.Image = mleeg.Image
                obj_munit3b.waarde = 0
                Lbl_mUNIT_3_WAARDE.Text = ""
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                Lbl_mUNIT_3_W_cop.Visible = False
                Lbl_mUNIT_3_WAARDE.Left = munit3_pic.Left
                fra_unit3_kw.Visible = False
                With hsb_unit3_w
                    .Minimum = 0
                    .Maximum = 100
                    .Value = 0
                    .Enabled = False
                    .Dock = DockStyle.Bottom
                End With
        End Select
    End Sub

    ''' <summary>
    ''' Every scroll writes the scaled value both to the unit 3a temperature and to the 3b setpoint,
    ''' whatever the mode; only the label unit depends on the mode, and mode 6 leaves the label as
    ''' it is.
    ''' </summary>
    Private Sub hsb_unit3_w_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit3_w.Scroll

        obj_munit3a.temp = hsb_unit3_w.Value / 10
        obj_munit3b.waarde = hsb_unit3_w.Value / 10
        Select Case Cbo_unit3.SelectedIndex
            Case 0, 1, 5
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " 'C"
            Case 2, 3
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " g/kg"
            Case 4
                Lbl_mUNIT_3_WAARDE.Text = hsb_unit3_w.Value / 10 & " mB"
        End Select

    End Sub


    ''' <summary>
    ''' The COP is always stored, but the label only changes while unit 3 is in heat pump mode
    ''' (index 5).
    ''' </summary>
    Private Sub hsb_unit3_w_cop_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit3_w_cop.Scroll
        obj_munit3b.cop = hsb_unit3_w_cop.Value / 10
        Select Case Cbo_unit3.SelectedIndex
            Case 5
                Lbl_mUNIT_3_W_cop.Text = "cop=" & hsb_unit3_w_cop.Value / 10
        End Select
    End Sub
    ''' <summary>
    ''' Same as for unit 3: the COP is stored on every scroll and the label only changes in heat
    ''' pump mode.
    ''' </summary>
    Private Sub hsb_unit4_w_cop_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit4_w_cop.Scroll
        obj_munit4b.cop = hsb_unit4_w_cop.Value / 10

        Select Case Cbo_unit4.SelectedIndex
            Case 5
                Lbl_mUNIT_4_W_cop.Text = "cop=" & hsb_unit4_w_cop.Value / 10
        End Select
    End Sub

    ''' <summary>
    ''' Unit 5 follows the same rule: store the COP, and update the label only at index 5.
    ''' </summary>
    Private Sub hsb_unit5_w_cop_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit5_w_cop.Scroll

        obj_munit5b.cop = hsb_unit5_w_cop.Value / 10
        Select Case Cbo_unit5.SelectedIndex
            Case 5
                Lbl_mUNIT_5_W_cop.Text = "cop=" & hsb_unit5_w_cop.Value / 10
        End Select

    End Sub

End Class
