' Sets up the air-unit form when it opens and handles the choices for the first unit. On load it
' hides the template pictures and sets the outside air to 1013 mbar, 1.0 'C and 50% relative
' humidity, then computes that state. It fills four combo boxes with the same six unit kinds and
' gives each box a different starting kind. Picking a kind in ComboBox1 resets HScrollBar1's
' range, default value, picture and label, and stores the status and value in obj_unit1. Scrolling
' changes only the value. Each of these handlers then reruns berekening_unit_1 to _4 and var_units
' in that fixed order.
Option Strict On

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    'dit is de event die altijd wordt uitgevoerd bij het laden van het formulier
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'diverse tekeningen onzichtbaar maken
        verwarmen.Visible = False : koelen.Visible = False
        ventilator.Visible = False : bevochtigen.Visible = False
        leeg.Visible = False
        condens_a.Visible = False : condens_b.Visible = False
        condens_c.Visible = False

        hsb_varunit1.Visible = False : hsb_varunit2.Visible = False
        hsb_varunit3.Visible = False : hsb_varunit4.Visible = False
        condens_a.Visible = False : condens_b.Visible = False
        condens_c.Visible = False

        'bepalen obj_buiten.luchtdruk obj_buiten.hoogte en luchtdruk
        obj_buiten.luchtdruk = 1013 'normale luchtdruk op 0 meter
        ' The scroll bars hold tenths, so the value 10 becomes an outside temperature of 1.0 'C.
        hsb_b_t.Value = 10 : obj_buiten.temp = (hsb_b_t.Value / 10)
        ' 50 / 100 stores the relative humidity as the fraction 0.5, not as a percentage.
        hsb_b_rv.Value = 50 : obj_buiten.rel_vocht = (hsb_b_rv.Value / 100)
        ' The outside air is computed before the combo boxes get a selection, because setting
        ' ComboBox1.SelectedIndex below already raises its handler, and that handler runs the unit
        ' calculations.
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_unit1.ntb, obj_buiten.enthalpie)
        buitenunit.Text = str_buitenunit
        Me.Text = str_versie & "Air_units         " & str_hoogte & " " & obj_buiten.hoogte & "  M        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "

        tekst_bunit()
        '------------------------------

        'vullen van de combobox extra
        ComboBox1.Items.Add(str_koel)
        ComboBox1.Items.Add(str_verwarmen)
        ComboBox1.Items.Add(str_bev_stoom)
        ComboBox1.Items.Add(str_bev_water)
        ComboBox1.Items.Add(str_vent)
        ComboBox1.Items.Add(str_l)

        ComboBox2.Items.Add(str_koel)
        ComboBox2.Items.Add(str_verwarmen)
        ComboBox2.Items.Add(str_bev_stoom)
        ComboBox2.Items.Add(str_bev_water)
        ComboBox2.Items.Add(str_vent)
        ComboBox2.Items.Add(str_l)

        ComboBox3.Items.Add(str_koel)
        ComboBox3.Items.Add(str_verwarmen)
        ComboBox3.Items.Add(str_bev_stoom)
        ComboBox3.Items.Add(str_bev_water)
        ComboBox3.Items.Add(str_vent)
        ComboBox3.Items.Add(str_l)

        ComboBox4.Items.Add(str_koel)
        ComboBox4.Items.Add(str_verwarmen)
        ComboBox4.Items.Add(str_bev_stoom)
        ComboBox4.Items.Add(str_bev_water)
        ComboBox4.Items.Add(str_vent)
        ComboBox4.Items.Add(str_l)

        '------------------------------
        'alle combo's vullen
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 1
        ComboBox3.SelectedIndex = 2
        ComboBox4.SelectedIndex = 3
        '---------------------------

        'berekening uitvoeren van alle mogelijke mengkamers
        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()

        teken_alles()

    End Sub


    Private Sub hsb_b_rv_Scroll_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs)
    End Sub


    ''' <summary>
    ''' This scroll bar only feeds var_units, so units 1 to 4 are not recalculated here.
    ''' </summary>
    Private Sub HScrollBar5_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar5.Scroll

        var_units()

    End Sub


    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        '--------------------------------------------------------
        'hier is het wat gecompliceerd
        'dat voor elke status een bepaalde parameters
        'voor del. hsb_1 en andere til.label_unit_1_waarde
        'daarvoor wordt  gebruikt unit1_pic.image
        'daarom nodig welke pic er in moet
        '----------------------------------------------

        Select Case ComboBox1.SelectedIndex
            ' Cooling uses a range of -40 to 0 tenths, which is -4.0 to 0 'C. The default of -10
            ' gives -1.0 'C.
            Case 0 '-----------------------------------------
                obj_unit1.status = "koelen"         'voor deze statussen blijven dezelfde spullen gelden
                unit1_pic.Image = koelen.Image    'namelijk onderstaande voor elke soort verandert het
                HScrollBar1.Enabled = True      'wat wel verschilt
                hsb_varunit1.Visible = False
                HScrollBar1.Minimum = -40
                HScrollBar1.Maximum = 0
                HScrollBar1.SmallChange = 10
                ' With LargeChange at 1 the user can reach Maximum itself, because a WinForms
                ' scroll bar stops at Maximum - LargeChange + 1.
                HScrollBar1.LargeChange = 1
                HScrollBar1.Value = -10
                ' Setting Value in code does not raise the Scroll event, so waarde and the label
                ' are updated directly.
                obj_unit1.waarde = (HScrollBar1.Value / 10)
                Lbl_UNIT_1_WAARDE.Text = obj_unit1.waarde & " 'C"
           '----------------------------------------------
            Case 1 '-----------------------------------------
                ' Heating allows 0 to 70 tenths, which is 0 to 7.0 'C. The default is 2.0 'C.
                obj_unit1.status = "verwarmen"
                hsb_varunit1.Visible = False
                unit1_pic.Image = verwarmen.Image
                HScrollBar1.Enabled = True
                HScrollBar1.Minimum = 0
                HScrollBar1.Maximum = 70
                HScrollBar1.SmallChange = 10
                HScrollBar1.LargeChange = 1
                HScrollBar1.Value = 20
                obj_unit1.waarde = (HScrollBar1.Value / 10)
                Lbl_UNIT_1_WAARDE.Text = obj_unit1.waarde & " 'C"
            '----------------------------------------------
            Case 2 '-----------------------------------------
                ' Steam humidifying allows 0 to 5.0 g/kg and starts at the maximum of 5.0.
                obj_unit1.status = "bev_stoom"
                hsb_varunit1.Visible = False
                unit1_pic.Image = bevochtigen.Image
                HScrollBar1.Enabled = True
                HScrollBar1.Minimum = 0
                HScrollBar1.Maximum = 50
                HScrollBar1.SmallChange = 10
                HScrollBar1.LargeChange = 1
                HScrollBar1.Value = 50
                obj_unit1.waarde = (HScrollBar1.Value / 10)
                Lbl_UNIT_1_WAARDE.Text = obj_unit1.waarde & " g/kg"
            '----------------------------------------------
            Case 3 '-----------------------------------------
                ' Water humidifying allows 0 to 2.0 g/kg and starts at 1.0.
                obj_unit1.status = "bev_water"
                hsb_varunit1.Visible = False
                unit1_pic.Image = bevochtigen.Image
                HScrollBar1.Enabled = True
                HScrollBar1.Minimum = 0
                HScrollBar1.Maximum = 20
                HScrollBar1.SmallChange = 10
                HScrollBar1.LargeChange = 1
                HScrollBar1.Value = 10
                obj_unit1.waarde = (HScrollBar1.Value / 10)
                Lbl_UNIT_1_WAARDE.Text = obj_unit1.waarde & " g/kg"
            '-----------------------------------------
            Case 4 '-----------------------------------------
                ' For the fan, the value 50 gives waarde 5.0, and the label shows 5.0 * 100 = 500
                ' Pa. This is the only kind that shows hsb_varunit1, and it copies that bar's
                ' value / 100 into obj_varunit1.rend.
                obj_unit1.status = "ventilator"
                hsb_varunit1.Visible = True
                unit1_pic.Image = ventilator.Image
                HScrollBar1.Enabled = True
                HScrollBar1.Minimum = 0
                HScrollBar1.Maximum = 2000
                HScrollBar1.SmallChange = 1
                HScrollBar1.LargeChange = 1
                HScrollBar1.Value = 50
                obj_unit1.waarde = (HScrollBar1.Value / 10)
                Lbl_UNIT_1_WAARDE.Text = (obj_unit1.waarde * 100) & " Pa"
                obj_varunit1.rend = (hsb_varunit1.Value / 100)
            Case 5 '-----------------------------------------
                ' The value is reset to 0 before the bar is disabled, so the empty unit keeps no
                ' value from the kind chosen before.
                obj_unit1.status = "leeg"
                hsb_varunit1.Visible = False
                unit1_pic.Image = leeg.Image
                HScrollBar1.Value = 0
                obj_unit1.waarde = 0
                HScrollBar1.Enabled = False
                Lbl_UNIT_1_WAARDE.Text = ""


                '--------------------------------------------------------


        End Select

        ' A change of status affects the whole chain, so all four units and var_units are
        ' recalculated, not only unit 1.
        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()
    End Sub


    Private Sub HScrollBar1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' waarde is always stored in tenths, whatever the kind. The label below only changes its
        ' unit text.
        obj_unit1.waarde = HScrollBar1.Value / 10
        Select Case ComboBox1.SelectedIndex
            Case 0, 1

                Lbl_UNIT_1_WAARDE.Text = (HScrollBar1.Value / 10) & " 'C"
            Case 2, 3

                Lbl_UNIT_1_WAARDE.Text = (HScrollBar1.Value / 10) & " g/kg"
            Case 4

                ' Value * 10 equals waarde * 100, so the Pa label matches what the combo handler
                ' shows. There is no Case 5, because the bar is disabled for an empty unit.
                Lbl_UNIT_1_WAARDE.Text = (HScrollBar1.Value * 10) & " Pa"
        End Select

        ' The same recalculation order as after a combo change keeps the units and var_units
        ' consistent after each scroll.
        berekening_unit_1()
        berekening_unit_2()
        berekening_unit_3()
        berekening_unit_4()
        var_units()

    End Sub
End Class
