' Each Timer2 tick redraws the unit layout chosen in Cbo_wtw_k (indices 0 to 8). It then works out
' condensate per section in g/kg as the drop in absolute humidity between two points, and shows
' blinking markers where relative humidity reaches 0.99. Finally it draws blue collector lines,
' red transfer arrows and a total label that fit that layout. The layout index decides which
' points feed each difference, which markers may appear and which sections count toward the total.
' The sums read marker visibility left by the previous tick, because the markers are recomputed
' only after the sums.
Imports System.Math

Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The steps run in a fixed order: draw the model, reset the sums, flip the blink flag, compute
    ''' the sections from the current markers, recompute the markers, then draw the totals. x1, y1,
    ''' x2 and y2 are shared scratch coordinates that every drawing call below overwrites.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' wis_frame runs before any model drawing, so everything drawn later in this tick comes
        ' after it.
        wis_frame()

        ' The layout index picks the model drawing. pbx_k_wtw is shown only for layouts 0, 2, 4
        ' and 5, and of those only layout 2 swaps its image to blink further down.
        Select Case Cbo_wtw_k.SelectedIndex

            Case 0
                pbx_k_wtw.Visible = True
                teken_model_wtw()
            Case 1
                pbx_k_wtw.Visible = False
                teken_model_kruisstroom()
            Case 2
                pbx_k_wtw.Visible = True
                teken_model_wtw()
            Case 3
                pbx_k_wtw.Visible = False
                teken_model_sellero()
                teken_model_sellero()

            Case 4
                pbx_k_wtw.Visible = True
                teken_model_wtw()
            Case 5
                pbx_k_wtw.Visible = True
                teken_model_warmtepomp_warmtewisselaar()
            Case 6
                pbx_k_wtw.Visible = False
                teken_model_warmtepomp_warmtewisselaar_hoog_rendement()
            Case 7
                pbx_k_wtw.Visible = False
                teken_model_warmtepomp_warmtewisselaar_adiab_koeling()
            Case 8
                pbx_k_wtw.Visible = False
                teken_model_evmelor_dehumidification_before_heat_cold_regain()

        End Select
        'Resetten condensatie waarden voor tonen in laatste stadium.
        unit_1_cond = 0
        unit_2a_cond = 0
        unit_2b_cond = 0
        unit_3_cond = 0
        unit_4_cond = 0
        unit_5_cond = 0
        unit_6_cond = 0

        unit_7a_cond = 0
        unit_7b_cond = 0
        unit_8_cond = 0
        units_cond = 0
        ' Every section value is assigned only while its marker is visible, and some only in
        ' certain layouts. Without this reset a hidden section would keep adding its last value to
        ' the total. v_cond is set only in layouts 2 and 3, so it needs the same reset.
        v_cond = 0

        'Changing Flag condens - knipperen condensatie vakjes
        If flag_cond Then
            ' flag_cond picks between the _a and _b images of every marker, the wheel and the
            ' sellero picture, so they all swap together once per tick and a full blink cycle
            ' takes two ticks.
            flag_cond = False
        Else
            flag_cond = True
        End If

        'Condensatie units 1 t/m 8 tonen indien rel_vocht >= 0.99. Berekeningen tot eind station.
        If pbx_munit1_c.Visible = True Then
            ' The marker tested here was last set by the marker block further down during the
            ' previous tick, so a section's figure appears one tick after saturation starts and
            ' disappears one tick after it ends.
            Lbl_UNIT1_Con.Visible = True
            ' The inlet humidity is the mass-flow weighted mix of outdoor air and recirculated air
            ' taken at unit 7b, minus the value after unit 1. Example: qm_buit 600 at 8.0, qm_rec
            ' 400 at 10.0 and qm_toev 1000 give (4800 + 4000) / 1000 = 8.8, and 8.3 after unit 1
            ' leaves 0.5 g/kg. qm_toev is the divisor and must be nonzero for a finite value.
            unit_1_cond = (qm_buit * Module1.obj_buiten.abs_vocht + qm_rec * obj_munit7b.abs_vocht) / qm_toev - obj_munit1a.abs_vocht
            ' Unit 1 is rounded to one decimal; every other section label uses two.
            Lbl_UNIT1_Con.Text = Round(unit_1_cond, 1) & " g/kg"
        Else
            Lbl_UNIT1_Con.Visible = False
        End If


        If pbx_munit2a_c.Visible = True Then
            Lbl_UNIT2a_Con.Visible = True
            ' Drop across unit 2a, from the point after unit 1 to the point after 2a.
            unit_2a_cond = obj_munit1a.abs_vocht - obj_munit2a.abs_vocht
            Lbl_UNIT2a_Con.Text = Round(unit_2a_cond, 2) & " g/kg"
        Else
            Lbl_UNIT2a_Con.Visible = False
        End If

        If pbx_munit2b_c.Visible = True Then
            ' The inlet of unit 2b depends on the layout. Layouts 0 to 3 measure from after unit 1
            ' and skip 2a, while layouts 5 to 8 measure from after 2a. Layout 4 and any other
            ' index assign nothing, so unit_2b_cond stays at its reset zero and the label keeps
            ' its previous visibility and text.
            Select Case Cbo_wtw_k.SelectedIndex
                Case 0  'waterkoeler tussen UNIO & Unit 3
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht

                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Round(unit_2b_cond, 2) & " g/kg"
                Case 1  'waterkoeler tussen UNIO & Unit 3
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht

                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Round(unit_2b_cond, 2) & " g/kg"
                Case 2 'wtw
                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht

                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Round(unit_2b_cond, 2) & " g/kg"

                Case 3 'sellero

                    unit_2b_cond = obj_munit1a.abs_vocht - obj_munit2b.abs_vocht

                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Round(unit_2b_cond, 2) & " g/kg"

                Case 5, 6, 7, 8 'warmtepomp-warmtewisselaar, hoog rendement, met adiab.luchtbevochtiger, dehumidification before heat/cold regain
                    unit_2b_cond = obj_munit2a.abs_vocht - obj_munit2b.abs_vocht

                    Lbl_UNIT2b_Con.Visible = True
                    Lbl_UNIT2b_Con.Text = Round(unit_2b_cond, 2) & " g/kg"

                Case 4 'CB-unit

                Case Else

            End Select

        Else
            Lbl_UNIT2b_Con.Visible = False
        End If


        If pbx_munit3_c.Visible = True Then
            Lbl_UNIT3_Con.Visible = True
            ' Cbo_unit3 selects the unit function. Indices 2 and 3 add hsb_unit3_w.Value / 10 to
            ' the incoming humidity before the outlet is subtracted. Example: 9.0 in, scrollbar at
            ' 15 and 10.2 out give 9.0 + 1.5 - 10.2 = 0.3 g/kg. Index 1 and any unlisted index
            ' leave the value at zero while the label is still shown.
            Select Case Cbo_unit3.SelectedIndex
                Case 0 'BLANCO
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht
                Case 2 ' = verwarmen
                    unit_3_cond = obj_munit2b.abs_vocht + hsb_unit3_w.Value / 10 - obj_munit3b.abs_vocht
                Case 3 'UITZETTEN
                    unit_3_cond = obj_munit2b.abs_vocht + hsb_unit3_w.Value / 10 - obj_munit3b.abs_vocht
                Case 4 'BO -NIVEAU
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht
                Case 5   'MENGKAMER
                    unit_3_cond = obj_munit2b.abs_vocht - obj_munit3b.abs_vocht
            End Select

            Lbl_UNIT3_Con.Text = Round(unit_3_cond, 2) & " g/kg"
        Else
            Lbl_UNIT3_Con.Visible = False
        End If

        'unit4
        If pbx_munit4_c.Visible = True And Not (Cbo_wtw_k.SelectedIndex = 8) Then
            ' Layout 8 is excluded here and handled by the block that follows. For layout 8 this
            ' block's Else hides the label and the next block shows it again, so the two blocks
            ' have to stay in this order.
            Lbl_UNIT4_Con.Visible = True
            ' Same scheme as unit 3. In layout 7, indices 2 and 3 take the incoming humidity from
            ' munit6a instead of munit3b. Index 5 subtracts munit4a rather than munit4b.
            Select Case Cbo_unit4.SelectedIndex
                Case 0 'BLANCO
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht
                Case 2 ' = verwarmen
                    If Not Cbo_wtw_k.SelectedIndex = 7 Then
                        unit_4_cond = obj_munit3b.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht
                    Else
                        unit_4_cond = obj_munit6a.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht
                    End If
                Case 3 'UITZETTEN
                    If Not Cbo_wtw_k.SelectedIndex = 7 Then
                        unit_4_cond = obj_munit3b.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht
                    Else
                        unit_4_cond = obj_munit6a.abs_vocht + hsb_unit4_w.Value / 10 - obj_munit4b.abs_vocht
                    End If
                Case 4 'BO -NIVEAU
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht
                Case 5   'MENGKAMER
                    unit_4_cond = obj_munit3b.abs_vocht - obj_munit4a.abs_vocht
            End Select
            Lbl_UNIT4_Con.Text = Round(unit_4_cond, 2) & " g/kg"
        Else
            Lbl_UNIT4_Con.Visible = False
        End If
        If pbx_munit4_c.Visible = True And Cbo_wtw_k.SelectedIndex = 8 Then
            Lbl_UNIT4_Con.Visible = True
            ' In layout 8 unit 4 is the plain drop from 3b to 4b, whatever Cbo_unit4 selects.
            unit_4_cond = obj_munit3b.abs_vocht - obj_munit4b.abs_vocht
            Lbl_UNIT4_Con.Text = Round(unit_4_cond, 2) & " g/kg"
        End If
        'Unit5
        If pbx_munit5_c.Visible = True And Not (Cbo_wtw_k.SelectedIndex = 8) Then
            Lbl_UNIT5_Con.Visible = True
            ' Same scheme as units 3 and 4, with the scrollbar hsb_unit5_w. Index 5 subtracts
            ' munit5a instead of munit5b.
            Select Case Cbo_unit5.SelectedIndex
                Case 0 'BLANCO
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5b.abs_vocht
                Case 2 ' = verwarmen
                    unit_5_cond = obj_munit4b.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht
                Case 3 'UITZETTEN
                    unit_5_cond = obj_munit4b.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht
                Case 4 'BO -NIVEAU
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5b.abs_vocht
                Case 5   'MENGKAMER
                    unit_5_cond = obj_munit4b.abs_vocht - obj_munit5a.abs_vocht

            End Select
            Lbl_UNIT5_Con.Text = Round(unit_5_cond, 2) & " g/kg"
        Else
            Lbl_UNIT5_Con.Visible = False
        End If
        If pbx_munit5_c.Visible = True And Cbo_wtw_k.SelectedIndex = 8 Then
            Lbl_UNIT5_Con.Visible = True
            ' In layout 8 every unit 5 formula takes its incoming humidity from munit6a instead of
            ' munit4b. The scrollbar offset and the 5a/5b choice follow the block above.
            Select Case Cbo_unit5.SelectedIndex
                Case 0 'BLANCO
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5b.abs_vocht
                Case 2 ' = verwarmen
                    unit_5_cond = obj_munit6a.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht
                Case 3 'UITZETTEN
                    unit_5_cond = obj_munit6a.abs_vocht + hsb_unit5_w.Value / 10 - obj_munit5b.abs_vocht
                Case 4 'BO -NIVEAU
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5b.abs_vocht
                Case 5   'MENGKAMER
                    unit_5_cond = obj_munit6a.abs_vocht - obj_munit5a.abs_vocht

            End Select
            Lbl_UNIT5_Con.Text = Round(unit_5_cond, 2) & " g/kg"
        End If
        'unit7a
        If pbx_munit7a_c.Visible = True Then
            Lbl_UNIT7a_Con.Visible = True
            ' Only layouts 5, 6 and 7 compute unit 7a here; in any other layout the label is made
            ' visible but keeps its old text. In layouts 2 and 3, unit_7a_cond is overwritten
            ' further down by the unit 7b block, so that block must stay after this one.
            Select Case Cbo_wtw_k.SelectedIndex
                Case 5 'warmtepomp-warmtewisselaar
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht
                    Lbl_UNIT7a_Con.Text = Round(unit_7a_cond, 2) & " g/kg"
                Case 6 'warmtepomp-warmtewisselaar hoog rendement
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht
                    Lbl_UNIT7a_Con.Text = Round(unit_7a_cond, 2) & " g/kg"
                Case 7 'warmtepomp-warmtewisselaar met adiab.luchtbevochtiger
                    unit_7a_cond = obj_munit6b.abs_vocht - obj_munit7a.abs_vocht
                    Lbl_UNIT7a_Con.Text = Round(unit_7a_cond, 2) & " g/kg"

            End Select
        Else
            Lbl_UNIT7a_Con.Visible = False
        End If

        'Unit7b
        If pbx_munit7b_c.Visible = True Then
            Lbl_UNIT7b_Con.Visible = True
            ' The inlet of unit 7b is munit6a for layouts 0 to 4 and munit7a for layouts 5 to 7.
            ' Layout 8 has no case and leaves the value at its reset zero.
            Select Case Cbo_wtw_k.SelectedIndex
                Case 0 'WKO Unio - Unit3
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"
                Case 1 'WKO Unit1 - Unit3
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"

                Case 2 'warmtewiel

                    ' Wheel and sellero split the drop over unit 7b into a recovered part and a
                    ' condensed part by the efficiency percentage. Example: efficiency 70 and a
                    ' drop of 2.0 g/kg give v_terug 1.4 and v_cond 0.6. The drop is stored in
                    ' unit_7a_cond, unit_7b_cond stays at zero, and the totals for layouts 2 and 3
                    ' add v_cond instead.
                    unit_7a_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht
                    v_terug = Hsb_tw_v_rendement.Value * unit_7a_cond * 0.01
                    lbl_v_terug.Text = Round(v_terug, 2) & " g/kg"


                    ' The condensed share is the percentage complement of the recovered share, so
                    ' at Hsb_tw_v_rendement 100 v_cond is zero, and at 0 the whole drop counts as
                    ' condensate.
                    v_cond = (100 - Hsb_tw_v_rendement.Value) * unit_7a_cond * 0.01
                    Lbl_UNIT7b_Con.Text = Round(v_cond, 2) & " g/kg"
                Case 3 'sellero

                    ' Sellero uses the same split and the same efficiency scrollbar as the wheel,
                    ' so both layouts fill v_terug, v_cond and unit_7a_cond in the same way.
                    unit_7a_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht
                    v_terug = Hsb_tw_v_rendement.Value * unit_7a_cond * 0.01
                    lbl_v_terug.Text = Round(v_terug, 2) & " g/kg"


                    v_cond = (100 - Hsb_tw_v_rendement.Value) * unit_7a_cond * 0.01
                    Lbl_UNIT7b_Con.Text = Round(v_cond, 2) & " g/kg"

                Case 4 'CB-unit
                    unit_7b_cond = obj_munit6a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"

                Case 5    ' TWEE TRAPS WTW aan de warme zijde

                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"

                Case 6 'warmtepomp-warmtewisselaar hoog rendement
                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"


                Case 7 'warmtepomp-warmtewisselaar met adiab.luchtbevochtiger

                    unit_7b_cond = obj_munit7a.abs_vocht - obj_munit7b.abs_vocht
                    Lbl_UNIT7b_Con.Text = Round(unit_7b_cond, 2) & " g/kg"

            End Select
        Else
            Lbl_UNIT7b_Con.Visible = False
        End If
        'unit 8
        If pbx_munit8_c.Visible = True Then
            Lbl_UNIT8_Con.Visible = True
            Select Case Cbo_wtw_k.SelectedIndex
                Case 8  'dehymi 
                    ' Only layout 8 fills unit 8, as the drop from after unit 5 to munit8. In
                    ' other layouts the label is shown without new text.
                    unit_8_cond = obj_munit5b.abs_vocht - obj_munit8.abs_vocht
                    Lbl_UNIT8_Con.Text = Round(unit_8_cond, 2) & " g/kg"
            End Select
        Else
            Lbl_UNIT8_Con.Visible = False
        End If
        'First: if condens <0 then zero
        If pbx_munit1_c.Visible = True Or pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Or pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Or pbx_munit7a_c.Visible = True Or pbx_munit7b_c.Visible = True Or pbx_munit8_c.Visible = True Then
            ' Clamping runs after the labels were written, so a label can show a negative drop
            ' while the totals below count that section as zero. With no marker visible every
            ' value is still at its reset zero, so skipping the clamp then changes nothing.
            If unit_1_cond < 0 Then unit_1_cond = 0
            If unit_2a_cond < 0 Then unit_2a_cond = 0
            If unit_2b_cond < 0 Then unit_2b_cond = 0
            If unit_3_cond < 0 Then unit_3_cond = 0
            If unit_4_cond < 0 Then unit_4_cond = 0
            If unit_5_cond < 0 Then unit_5_cond = 0
            If unit_7a_cond < 0 Then unit_7a_cond = 0
            If unit_7b_cond < 0 Then unit_7b_cond = 0
            If unit_8_cond < 0 Then unit_8_cond = 0
        End If

        'Teken image condens
        'Unit1
        If obj_munit1a.rel_vocht >= 0.99 And fra_unit1a.Visible = True And Not (Cbo_wtw_k.SelectedIndex = 8) Then
            ' A marker appears when relative humidity at its point reaches 0.99. Unit 1 also needs
            ' fra_unit1a to be visible and never shows in layout 8. These visibility settings feed
            ' the section sums on the next tick.
            pbx_munit1_c.Visible = True

            If flag_cond = True Then
                ' The image alternates with flag_cond, which was flipped at the start of this
                ' tick, giving the blink.
                pbx_munit1_c.Image = mcondens_a.Image
            Else
                pbx_munit1_c.Image = mcondens_b.Image
            End If

        Else
            pbx_munit1_c.Visible = False
        End If
        'Teken image condens
        'Unit2a
        If obj_munit2a.rel_vocht >= 0.99 And fra_unit2a.Visible = True Then
            ' Unit 2a depends on fra_unit2a being visible but not on the layout.
            pbx_munit2a_c.Visible = True

            If flag_cond = True Then
                pbx_munit2a_c.Image = mcondens_a.Image
            Else
                pbx_munit2a_c.Image = mcondens_b.Image
            End If

        Else
            pbx_munit2a_c.Visible = False
        End If

        'Unit2b
        If obj_munit2b.rel_vocht >= 0.99 Then

            ' Unit 2b is tested on relative humidity alone, in every layout.
            pbx_munit2b_c.Visible = True

            If flag_cond = True Then
                pbx_munit2b_c.Image = mcondens_a.Image

            Else
                pbx_munit2b_c.Image = mcondens_b.Image

            End If

        Else
            pbx_munit2b_c.Visible = False
        End If
        'Teken image condens
        'Unit3
        If (obj_munit3a.rel_vocht >= 0.99 Or obj_munit3b.rel_vocht >= 0.99) And Not (Cbo_wtw_k.SelectedIndex = 8) Then

            ' Unit 3 shows when either its inlet point 3a or outlet point 3b is saturated, except
            ' in layout 8.
            pbx_munit3_c.Visible = True

            If flag_cond = True Then
                pbx_munit3_c.Image = mcondens_a.Image
            Else
                pbx_munit3_c.Image = mcondens_b.Image
            End If
        Else
            pbx_munit3_c.Visible = False
        End If
        'Teken image condens
        'Unit4
        If (obj_munit4a.rel_vocht >= 0.99 Or obj_munit4b.rel_vocht >= 0.99) And Not (Cbo_wtw_k.SelectedIndex = 6) Then

            ' Unit 4 is suppressed in layout 6 only. In layout 8 it can still appear, which
            ' enables the layout 8 unit 4 calculation on the next tick.
            pbx_munit4_c.Visible = True

            If flag_cond = True Then
                pbx_munit4_c.Image = mcondens_a.Image
            Else
                pbx_munit4_c.Image = mcondens_b.Image
            End If

        Else
            pbx_munit4_c.Visible = False
        End If

        'Teken image condens
        'Unit5
        If (obj_munit5a.rel_vocht >= 0.99 Or obj_munit5b.rel_vocht >= 0.99) And Not (Cbo_wtw_k.SelectedIndex = 6) And Not (Cbo_wtw_k.SelectedIndex = 7) Then

            ' Unit 5 is suppressed in layouts 6 and 7.
            pbx_munit5_c.Visible = True

            If flag_cond = True Then
                pbx_munit5_c.Image = mcondens_a.Image
            Else
                pbx_munit5_c.Image = mcondens_b.Image
            End If

        Else
            pbx_munit5_c.Visible = False
        End If

        'Unit7a  Cbo_wtw_k.SelectedIndex = 5 warmtepomp-warmtewisselaar
        If obj_munit7a.rel_vocht >= 0.99 And (Cbo_wtw_k.SelectedIndex = 5 Or Cbo_wtw_k.SelectedIndex = 6 Or Cbo_wtw_k.SelectedIndex = 7 Or Cbo_wtw_k.SelectedIndex = 8) Then
            ' The 7a marker appears only in layouts 5 to 8. Unit 7a is computed only for 5 to 7,
            ' so in layout 8 it adds nothing.
            pbx_munit7a_c.Visible = True

            If flag_cond = True Then
                pbx_munit7a_c.Image = mcondens_a.Image
            Else
                pbx_munit7a_c.Image = mcondens_b.Image
            End If
        Else
            pbx_munit7a_c.Visible = False
        End If


        'Unit7b
        If obj_munit7b.rel_vocht >= 0.99 And Not (Cbo_wtw_k.SelectedIndex = 8) Then
            ' The 7b marker is hidden in layout 8, and the unit 8 marker below appears only in
            ' layout 8.
            pbx_munit7b_c.Visible = True
            If flag_cond = True Then
                pbx_munit7b_c.Image = mcondens_a.Image
            Else
                pbx_munit7b_c.Image = mcondens_b.Image
            End If
        Else
            pbx_munit7b_c.Visible = False
        End If
        'Unit8
        If obj_munit8.rel_vocht >= 0.99 And (Cbo_wtw_k.SelectedIndex = 8) Then
            pbx_munit8_c.Visible = True
            If flag_cond = True Then
                pbx_munit8_c.Image = mcondens_a.Image
            Else
                pbx_munit8_c.Image = mcondens_b.Image
            End If
        Else
            pbx_munit8_c.Visible = False
        End If

        '********************************************
        'START VOORWAARDEN TEKENEN CONDENSATIE
        'Teken image condens
        'Units
        'units_cond=conden uit units
        '*********************************************

        Select Case Cbo_wtw_k.SelectedIndex
            ' Layouts 0, 2, 4 and 5 start from the sum of every section except unit 8. Example:
            ' unit 1 at 0.5 and unit 3 at 0.3 with the rest zero give 0.8 g/kg.
            Case 0, 2, 4, 5
                units_cond = unit_1_cond + unit_2a_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + unit_7a_cond + unit_7b_cond
                If Cbo_wtw_k.SelectedIndex = 2 Then
                    ' Layout 2 replaces that sum: 2a, 7a and 7b are left out and the wheel's
                    ' condensed share v_cond is added. Example: unit 1 at 0.5 and a 2.0 drop at 70
                    ' percent give 0.5 + 0.6 = 1.1 g/kg.
                    units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + v_cond
                    If flag_cond = True Then
                        pbx_k_wtw.Image = warmtewiel_a.Image
                    Else
                        pbx_k_wtw.Image = warmtewiel_b.Image
                    End If

                End If

                If Cbo_wtw_k.SelectedIndex = 5 Then
                    ' Layout 5 draws a red arrow in three joined segments. The first goes 10
                    ' pixels down from the bottom centre of fra_unit7b, the second goes across to
                    ' the horizontal centre of fra_unit2b, and the third ends at the last y value.
                    ' Each segment starts where the previous one ended, because x1 and y1 are
                    ' taken over from the last x2 and y2.
                    x1 = fra_unit7b.Left + 0.5 * fra_unit7b.Width
                    y1 = fra_unit7b.Top + fra_unit7b.Height
                    y2 = y1 + 10
                    x2 = x1
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                    x2 = fra_unit2b.Left + 0.5 * fra_unit2b.Width
                    y1 = y2
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                    y2 = fra_unit2b.Top + fra_unit2a.Height
                    x1 = x2
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                End If

                ' Lines and the total label are drawn only for a positive total; otherwise the
                ' label text is cleared.
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Round(units_cond, 2) & " g/kg"
                    ' The lines for units 1 to 5 all use the row just below the unit 1 marker and
                    ' end at the collector at munits.Width - 8; only x1 changes from one marker to
                    ' the next.
                    x1 = pbx_munit1_c.Left
                    y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                    y2 = y1
                    x2 = munits.Width - 8
                    If pbx_munit1_c.Visible = True Then
                        x1 = pbx_munit1_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit2a_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    'pbx_munit7a_c' geen aansluiting op onderbrengkanaal
                    If pbx_munit7b_c.Visible = True Then
                        ' Unit 7b lies on its own row, so its y values come from its own marker,
                        ' and all four coordinates are set again.
                        x1 = pbx_munit7b_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    ' The vertical collector runs from the unit 1 row down to 10 pixels below the
                    ' top of the total label. It is drawn only when one of units 1 to 5 has a
                    ' marker, so a case where only 7b is visible gets its horizontal line but no
                    ' vertical one.
                    If pbx_munit1_c.Visible = True Or pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Or pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then

                        x2 = munits.Width - 8
                        x1 = x2
                        y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                        y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                Else
                    Lbl_UNITs_Con.Text = ""
                End If

            ' Layouts 1, 6 and 7 leave unit 2a and unit 8 out of the total, though a visible 2a
            ' marker still gets its line.
            Case 1, 6, 7
                'Waterkoeler tussen UNIO en unit 3
                units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + unit_7a_cond + unit_7b_cond
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Round(units_cond, 2) & " g/kg"
                    If pbx_munit1_c.Visible = True Then
                        ' The unit 1 line runs along the bottom of its marker, then down from the
                        ' marker's left edge to the unit 3 row, then right to the collector at
                        ' munits.Width - 8.
                        x1 = pbx_munit1_c.Left
                        x2 = pbx_munit1_c.Left + pbx_munit1_c.Width
                        y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x2 = x1
                        y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                        y2 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2
                        teken_lijn_blauw(x1, y1, x2, y2)
                        y1 = y2
                        x2 = munits.Width - 8

                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit2a_c.Visible = True Then
                        ' Every other section in this layout group draws one horizontal line from
                        ' the left of its marker to the collector, at the height given in its
                        ' block.
                        x1 = pbx_munit2a_c.Left
                        y1 = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 2
                        y2 = y1
                        x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left
                        y1 = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 2
                        y2 = y1
                        x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit3_c.Top + pbx_munit3_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    'pbx_munit7a_c
                    If pbx_munit7a_c.Visible = True Then
                        x1 = pbx_munit7a_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    'pbx_munit7b_c
                    If pbx_munit7b_c.Visible = True Then
                        x1 = pbx_munit7b_c.Left
                        x2 = munits.Width - 8
                        y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    ' Only layout 7 draws a vertical collector here, from the unit 4 row down to
                    ' the total label, and only while the unit 4 marker is shown.
                    If Cbo_wtw_k.SelectedIndex = 7 And pbx_munit4_c.Visible = True Then
                        x1 = munits.Width - 8
                        x2 = x1
                        y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2
                        y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If


                Else
                    Lbl_UNITs_Con.Text = ""
                End If

                ' Layouts 6 and 7 always draw a three-segment red arrow, whatever the total. It
                ' goes from the top centre of fra_unit2b to the middle height of pbx_heatpump2,
                ' across to the centre of fra_unit7b, then to that frame's top.
                If Cbo_wtw_k.SelectedIndex = 6 Or Cbo_wtw_k.SelectedIndex = 7 Then
                    x1 = fra_unit2b.Left + 0.5 * fra_unit2b.Width
                    y1 = fra_unit2b.Top
                    y2 = pbx_heatpump2.Top + 0.5 * pbx_heatpump2.Height
                    x2 = x1
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                    x2 = fra_unit7b.Left + 0.5 * fra_unit7b.Width
                    y1 = y2
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                    y2 = fra_unit7b.Top
                    x1 = x2
                    teken_pijl_rood(munits, x1, y1, x2, y2)
                End If
            Case 3 'sellero
                units_cond = unit_1_cond + unit_2b_cond + unit_3_cond + unit_4_cond + unit_5_cond + v_cond
                ' The sellero image blinks in step with the markers whether or not there is
                ' condensation.
                If flag_cond = True Then
                    pbx_sellero.Image = sellero_a.Image
                Else
                    pbx_sellero.Image = sellero_b.Image
                End If

                ' The sellero total just above matches the wheel layout: 2a, 7a and 7b are left
                ' out and v_cond is added.
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Round(units_cond, 2) & " g/kg"
                    ' As in layouts 0, 2, 4 and 5, the lines for units 1 to 5 share the row below
                    ' the unit 1 marker and run to munits.Width - 8; unit 2a has no line in this
                    ' layout.
                    x1 = pbx_munit1_c.Left
                    y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                    y2 = y1
                    x2 = munits.Width - 8
                    If pbx_munit1_c.Visible = True Then
                        x1 = pbx_munit1_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    x1 = pbx_munit1_c.Left
                    y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                    y2 = y1
                    x2 = munits.Width - 8

                    If pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2b_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit3_c.Visible = True Then
                        x1 = pbx_munit3_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If
                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    'pbx_munit7b_c' geen aansluiting op onderbrengkanaal
                    If pbx_munit7b_c.Visible = True Then
                        ' The unit 7b line starts at the marker's right edge and goes around
                        ' pbx_sellero: right to 10 pixels short of it, down below munit6a, then
                        ' right to the collector.
                        x1 = pbx_munit7b_c.Left + pbx_munit7b_c.Width
                        x2 = pbx_sellero.Left - 10
                        y1 = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                        y2 = munit6a.Top + munit6a.Height + pbx_munit7b_c.Height + 2
                        x1 = x2
                        teken_lijn_blauw(x1, y1, x2, y2)
                        y1 = y2
                        x2 = munits.Width - 8
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    ' Here the vertical collector depends only on units 3, 4 and 5; a visible unit
                    ' 1 or 2b marker alone does not draw it.
                    If pbx_munit3_c.Visible = True Or pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then
                        x2 = munits.Width - 8
                        x1 = x2
                        y1 = pbx_munit1_c.Top + pbx_munit1_c.Height + 2
                        y2 = Lbl_UNITs_Con.Top + 10
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                Else
                    Lbl_UNITs_Con.Text = ""
                End If
            Case 8 'dehumidification before heat/cold regain
                ' Layout 8 totals 2a, 2b, 4, 5 and 8, leaving units 1, 3, 7a and 7b out. Example:
                ' 2a at 0.4, unit 4 at 0.2 and unit 8 at 1.0 give 1.6 g/kg.
                units_cond = unit_2a_cond + unit_2b_cond + unit_4_cond + unit_5_cond + unit_8_cond
                If units_cond > 0 Then
                    Lbl_UNITs_Con.Text = Round(units_cond, 2) & " g/kg"
                    If pbx_munit2b_c.Visible = True Then
                        ' Each layout 8 section line runs left from the marker's right edge to 20
                        ' pixels left of the marker, then down to 3 pixels below the top of the
                        ' total label.
                        x1 = pbx_munit2b_c.Left + pbx_munit2b_c.Width
                        y1 = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 2
                        y2 = y1
                        x2 = pbx_munit2b_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2
                        y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit2a_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left + pbx_munit2a_c.Width
                        y1 = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 2
                        y2 = y1
                        x2 = pbx_munit2a_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2
                        y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    ' One horizontal line at the label's top plus 3 joins the drop points of 2a
                    ' and 2b to the label's right edge, starting 20 pixels left of the 2a marker.
                    If pbx_munit2a_c.Visible = True Or pbx_munit2b_c.Visible = True Then
                        x1 = pbx_munit2a_c.Left - 20
                        x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width
                        y1 = Lbl_UNITs_Con.Top + 3
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                    End If

                    If pbx_munit5_c.Visible = True Then
                        x1 = pbx_munit5_c.Left + pbx_munit5_c.Width
                        y1 = pbx_munit5_c.Top + pbx_munit5_c.Height + 2
                        y2 = y1
                        x2 = pbx_munit5_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2
                        y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit4_c.Visible = True Then
                        x1 = pbx_munit4_c.Left + pbx_munit4_c.Width
                        y1 = pbx_munit4_c.Top + pbx_munit4_c.Height + 2
                        y2 = y1
                        x2 = pbx_munit4_c.Left - 20
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2
                        y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit4_c.Visible = True Or pbx_munit5_c.Visible = True Then

                        ' The same kind of join for units 4 and 5, starting 20 pixels left of the
                        ' unit 4 marker.
                        x1 = pbx_munit4_c.Left - 20
                        x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width
                        y1 = Lbl_UNITs_Con.Top + 3
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If

                    If pbx_munit8_c.Visible = True Then
                        ' Unit 8 draws its drop and its own join to the label's right edge in one
                        ' block.
                        x1 = pbx_munit8_c.Left + pbx_munit8_c.Width
                        x2 = pbx_munit8_c.Left - 20
                        y1 = pbx_munit8_c.Top + pbx_munit8_c.Height + 2
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = x2
                        y2 = Lbl_UNITs_Con.Top + 3
                        teken_lijn_blauw(x1, y1, x2, y2)
                        x1 = pbx_munit8_c.Left - 20
                        x2 = Lbl_UNITs_Con.Left + Lbl_UNITs_Con.Width
                        y1 = Lbl_UNITs_Con.Top + 3
                        y2 = y1
                        teken_lijn_blauw(x1, y1, x2, y2)

                    End If
                Else
                    Lbl_UNITs_Con.Text = ""
                End If
                If Cbo_wtw_k.SelectedIndex = 8 Then
                    ' The layout 8 red arrow runs right from the left edge of fra_unit2b, at the
                    ' centre height of Pbx_unit2b inside that frame, to the centre of
                    ' pbx_heatpump, then down to the bottom of pbx_plus.
                    x1 = fra_unit2b.Left
                    x2 = pbx_heatpump.Left + 0.5 * pbx_heatpump.Width   'pijl voor naar rechts
                    y1 = fra_unit2b.Top + Pbx_unit2b.Top + 0.5 * Pbx_unit2b.Height
                    y2 = y1
                    teken_pijl_rood(munits, x1, y1, x2, y2) 'naar rechts
                    x1 = x2
                    y2 = pbx_plus.Top + pbx_plus.Height
                    teken_pijl_rood(munits, x1, y1, x2, y2) 'naar onder
                End If

        End Select


        ' teller3 counts 0, 1, 2, 3. sturing_kleppen runs on the tick where teller3 already equals
        ' 3, and the count then resets to 0, so starting from zero it runs on every fourth tick.
        If teller3 = 3 Then
            sturing_kleppen()
            teller3 = 0
        Else
            teller3 = teller3 + 1
        End If

    End Sub


End Class
