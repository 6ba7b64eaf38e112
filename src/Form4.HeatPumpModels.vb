

' Positions the form's schematic controls for three different set-ups, and reacts to the Hsb_wtw_w
' scrollbar. Each teken_model_ procedure moves existing frames, picture boxes and labels by
' setting Left and Top. Most positions are chained off a control placed just before, so the
' statements must keep their order. Each procedure calls its matching teken_kanalen_ procedure
' last, once every control has its position. The scroll handler writes either wtw_rendement or
' obj_wtw_a.waarde, chosen by the selected index of Cbo_wtw_k, and refreshes lbl_wtw_waarde to
' match.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form


#Region "eigen procedures"
    ''' <summary>
    ''' Puts the outdoor unit and fan at the left edge, then builds a left-to-right chain: fra_room,
    ''' fra_unit7b, fra_unit7a, fra_unit2a, fra_unit2b, munit3, fra_unit3. Each Left is derived from
    ''' its predecessor's Left and Width, and most Tops are copied from fra_wtw_a so the units share
    ''' one row.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar_hoog_rendement()

        'Koeling evt met extra warmtepomp aansluiten (fra_unit7b)
        'Warmterecuperatie via verdamper (fra_unit7a)
        'Warmteopname of afgifte naar suite inblazing (pbx_heatpump2)

        'buitenluchtunit
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        'ventilator
        fra_unit8.Left = 4
        fra_unit8.Top = fra_wtw_a.Top

        'ruimte of suite
        fra_room.Left = GroupBox3.Left + GroupBox3.Width + 10
        ' fra_room is anchored to GroupBox3 and kleppen_2 rather than to another unit, so it
        ' starts the chain; it must be placed before fra_unit7b reads its Left and Width.
        fra_room.Top = kleppen_2.Top

        'warmtepomp koelnodig
        fra_unit7b.Left = fra_room.Left + fra_room.Width + 10
        fra_unit7b.Top = fra_wtw_a.Top

        'warmtepomp verwarming
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 20
        fra_unit7a.Top = fra_wtw_a.Top

        'warmteterugwinning uit afvoerlucht
        fra_unit2a.Left = fra_unit7a.Left + 3 * fra_unit7a.Width
        fra_unit2a.Top = fra_wtw_a.Top

        'warmteterugwinning via laattemperatuur distributiesysteem
        fra_unit2b.Left = fra_unit2a.Left + 2 * fra_unit2a.Width
        fra_unit2b.Top = fra_wtw_a.Top

        'voorverwarming
        munit3.Left = fra_unit2b.Left + fra_unit2b.Width + 4
        munit3.Top = fra_wtw_a.Top

        'naverwarming
        fra_unit3.Left = munit3.Left + munit3.Width + 4
        fra_unit3.Top = fra_wtw_a.Top

        'aanzuigluchtkanaal
        fra_unit1a.Left = fra_unit7a.Left
        ' Since mbuitenunit.Top is 0, this centres fra_unit1a vertically on mbuitenunit: heights
        ' 100 and 40 give Top 30. The Double result is converted to Integer, so a half pixel
        ' rounds to even, and 30.5 becomes 30.
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        fra_unit6b.Left = fra_unit2a.Left
        fra_unit6b.Top = fra_wtw_T.Top

        'verwarming/koeling opgenomen energie
        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height
        fra_qm_toev.Left = fra_unit2b.Left

        'afgegeven warmte (heatpump2) warmte opgenomen (heatpump)
        pbx_heatpump2.Left = fra_unit7a.Left + fra_unit7a.Width + 10
        ' pbx_heatpump2's top lies 10 pixels above fra_unit2a's bottom edge, and lbl_e_input2
        ' hangs directly beneath it.
        pbx_heatpump2.Top = fra_unit2a.Top + fra_unit2a.Height - 10
        lbl_e_input2.Left = pbx_heatpump2.Left
        lbl_e_input2.Top = pbx_heatpump2.Top + pbx_heatpump2.Height

        'aansluiting tussen kanunit's
        pbx_munit1_c.Left = fra_unit1a.Left - 10
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_unit7a.Left
        pbx_munit7a_c.Top = fra_unit7a.Top + fra_unit7a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height

        'kWwaarde
        fra_unit3_kw.Left = munit3.Left
        ' Each kW frame sits directly above its unit, with its bottom edge on the unit's top edge.
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height

        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height

        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        'supply air
        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        ' Each connection label goes 3 pixels below its connector box, so this block must run
        ' after the connector block.
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        'starten met heatrecovery uit exhaust
        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        'starten met heatrecovery uit emission
        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        'voorverwarming
        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        'naverwarming
        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3

        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        ' Follows fra_unit5 and GroupBox2, neither of which this procedure moves.
        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' Called only after every position above is set.
        teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()

    End Sub
    ''' <summary>
    ''' Uses the same scheme, but the chain starts right of GroupBox5 with fra_unit7b. The gaps
    ''' differ (10 after fra_unit7b, 22 around fra_unit2b), and fra_room moves to the end, right of
    ''' fra_unit3. munit4, fra_unit4 and munit6a are also placed on fra_unit1a's row.
    ''' </summary>
    Private Sub teken_model_warmtepomp_warmtewisselaar_adiab_koeling()

        'buitenluchtunit
        mbuitenunit.Top = 0
        mbuitenunit.Left = 4

        'ventilator
        fra_unit8.Left = 4
        fra_unit8.Top = fra_wtw_a.Top

        'warmtepomp koelnodig
        fra_unit7b.Left = GroupBox5.Left + GroupBox5.Width + 4
        fra_unit7b.Top = fra_wtw_a.Top

        'warmtepomp verwarming
        fra_unit7a.Left = fra_unit7b.Left + fra_unit7b.Width + 10
        fra_unit7a.Top = fra_wtw_a.Top

        'warmteterugwinning uit afvoerlucht
        fra_unit2a.Left = fra_unit7a.Left + 3 * fra_unit7a.Width
        fra_unit2a.Top = fra_wtw_a.Top

        'warmteterugwinning via laattemperatuur distributiesysteem
        fra_unit2b.Left = fra_unit2a.Left + fra_unit2a.Width + 22
        fra_unit2b.Top = fra_wtw_a.Top

        'voorverwarming
        munit3.Left = fra_unit2b.Left + fra_unit2b.Width + 22
        munit3.Top = fra_wtw_a.Top

        'naverwarming
        fra_unit3.Left = munit3.Left + munit3.Width + 4
        fra_unit3.Top = fra_wtw_a.Top

        'ruimte of suite
        fra_room.Left = fra_unit3.Left + fra_unit3.Width + 20
        ' Centres fra_room vertically on fra_unit3: Top 200 and Height 80 with a room height of
        ' 120 give 200 + 40 - 60 = 180.
        fra_room.Top = fra_unit3.Top + 0.5 * fra_unit3.Height - 0.5 * fra_room.Height

        'aanzuigluchtkanaal
        fra_unit1a.Left = fra_unit7b.Left
        fra_unit1a.Top = 0.5 * mbuitenunit.Height - 0.5 * fra_unit1a.Height

        'gas koeler
        munit4.Left = munit3.Left
        ' munit4, fra_unit4 and munit6a take their Top from fra_unit1a, so fra_unit1a must already
        ' be placed; munit4's connector and kW frame below then follow it.
        munit4.Top = fra_unit1a.Top

        'waterdamper
        fra_unit4.Left = fra_unit2b.Left
        fra_unit4.Top = munit4.Top

        munit6a.Left = munit3.Left + munit3.Width + 10
        munit6a.Top = fra_unit1a.Top - 10

        'verwarming/koeling opgenomen energie
        fra_qm_toev.Left = munit6a.Left + munit6a.Width + 10
        fra_qm_toev.Top = fra_wtw_T.Top + 0.5 * fra_wtw_T.Height - 0.5 * fra_qm_toev.Height

        'afgegeven warmte (heatpump2) warmte opgenomen (heatpump)
        pbx_heatpump2.Left = fra_unit7a.Left + fra_unit7a.Width + 10
        pbx_heatpump2.Top = fra_unit2a.Top + fra_unit2a.Height - 10
        lbl_e_input2.Left = pbx_heatpump2.Left
        lbl_e_input2.Top = pbx_heatpump2.Top + pbx_heatpump2.Height

        'aansluiting tussen kanunit's
        pbx_munit1_c.Left = fra_unit1a.Left - 10
        pbx_munit1_c.Top = fra_unit1a.Top + fra_unit1a.Height

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit3_c.Left = munit3.Left
        pbx_munit3_c.Top = munit3.Top + munit3.Height

        pbx_munit4_c.Left = munit4.Left
        pbx_munit4_c.Top = munit4.Top + munit4.Height

        pbx_munit5_c.Left = munit5.Left
        pbx_munit5_c.Top = munit5.Top + munit5.Height

        pbx_munit7a_c.Left = fra_unit7a.Left
        pbx_munit7a_c.Top = fra_unit7a.Top + fra_unit7a.Height

        pbx_munit7b_c.Left = fra_unit7b.Left
        pbx_munit7b_c.Top = fra_unit7b.Top + fra_unit7b.Height

        'kWwaarde
        fra_unit3_kw.Left = munit3.Left
        fra_unit3_kw.Top = munit3.Top - fra_unit3_kw.Height

        fra_unit4_kw.Left = munit4.Left
        fra_unit4_kw.Top = munit4.Top - fra_unit4_kw.Height

        fra_unit5_kw.Left = munit5.Left
        fra_unit5_kw.Top = munit5.Top - fra_unit5_kw.Height

        'supply air
        Lbl_UNIT1_Con.Left = pbx_munit1_c.Left + 1
        Lbl_UNIT1_Con.Top = pbx_munit1_c.Top + pbx_munit1_c.Height + 3

        'starten met heatrecovery uit exhaust
        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        'starten met heatrecovery uit emission
        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        'voorverwarming
        Lbl_UNIT3_Con.Left = pbx_munit3_c.Left
        Lbl_UNIT3_Con.Top = pbx_munit3_c.Top + pbx_munit3_c.Height + 3

        'naverwarming
        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT7a_Con.Left = pbx_munit7a_c.Left
        Lbl_UNIT7a_Con.Top = pbx_munit7a_c.Top + pbx_munit7a_c.Height + 3

        Lbl_UNIT7b_Con.Left = pbx_munit7b_c.Left
        Lbl_UNIT7b_Con.Top = pbx_munit7b_c.Top + pbx_munit7b_c.Height + 3

        Lbl_UNITs_Con.Left = fra_unit5.Left
        Lbl_UNITs_Con.Top = GroupBox2.Top

        ' Called only after every position above is final.
        teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()
    End Sub
    ''' <summary>
    ''' Horizontal positions here are fractions of munits.Width, so the layout scales with that
    ''' control. With Width 1000, fra_unit2a and fra_unit2b land at 150, fra_unit1a at 300,
    ''' mbuitenunit and fra_unit3 at 400, fra_unit8 at 550, and fra_unit4 at 700.
    ''' </summary>
    Private Sub teken_model_evmelor_dehumidification_before_heat_cold_regain()
        mbuitenunit.Top = 0
        mbuitenunit.Left = 0.4 * munits.Width

        fra_unit8.Top = 0
        fra_unit8.Left = 0.55 * munits.Width

        fra_unit1a.Top = 110
        fra_unit1a.Left = 0.3 * munits.Width

        fra_unit2a.Left = 0.15 * munits.Width

        fra_unit2b.Top = 110
        ' Copies fra_unit2a's Left, which is why that Left is set first even though its Top comes
        ' later.
        fra_unit2b.Left = fra_unit2a.Left

        ' Stacks fra_unit2a under fra_unit2b, leaving room for fra_unit2b's connector and label
        ' plus 10 pixels. Heights of 80, 20 and 15 give 110 + 80 + 20 + 15 + 10 = 235.
        fra_unit2a.Top = fra_unit2b.Top + fra_unit2b.Height + pbx_munit2b_c.Height + Lbl_UNIT2b_Con.Height + 10

        fra_unit3.Top = fra_unit2a.Top
        fra_unit3.Left = 0.4 * munits.Width

        'boiler
        fra_unit4.Top = 110
        fra_unit4.Left = 0.7 * munits.Width

        ' Subtracts half of fra_qm_toev's height. Since fra_qm_toev copies this Top next,
        ' fra_qm_toev's middle lines up with fra_unit4's middle.
        fra_room.Top = fra_unit4.Top + 0.5 * fra_unit4.Height - 0.5 * fra_qm_toev.Height
        fra_room.Left = fra_unit4.Left + fra_unit4.Width + 10

        'verwarming & koeling
        fra_qm_toev.Top = fra_room.Top
        fra_qm_toev.Left = fra_room.Left + fra_room.Width + 10

        'wtw
        fra_wtw_1.Top = fra_unit1a.Top + fra_unit1a.Height + 5
        ' fra_wtw_1 goes 5 pixels below fra_unit1a and 30 to its left; fra_wtw_2 shares its row in
        ' fra_unit8's column.
        fra_wtw_1.Left = fra_unit1a.Left - 30

        fra_wtw_2.Top = fra_wtw_1.Top
        fra_wtw_2.Left = fra_unit8.Left

        'kleppen
        munit6a.Top = fra_unit2a.Top - 10
        munit6a.Left = fra_qm_toev.Left

        munit5.Top = fra_unit2a.Top
        munit5.Left = munit6a.Left - munit5.Width - 10

        fra_unit5.Top = fra_unit2a.Top
        fra_unit5.Left = munit5.Left - fra_unit5.Width - 10

        pbx_munit2a_c.Left = fra_unit2a.Left
        pbx_munit2a_c.Top = fra_unit2a.Top + fra_unit2a.Height

        pbx_munit2b_c.Left = fra_unit2b.Left
        pbx_munit2b_c.Top = fra_unit2b.Top + fra_unit2b.Height

        pbx_munit4_c.Left = fra_unit4.Left
        pbx_munit4_c.Top = fra_unit4.Top + fra_unit4.Height

        'kleppen
        pbx_munit5_c.Left = fra_unit5.Left
        pbx_munit5_c.Top = fra_unit5.Top + fra_unit5.Height

        pbx_munit8_c.Left = fra_unit8.Left
        pbx_munit8_c.Top = fra_unit8.Top + fra_unit8.Height


        'warmtewisselaar
        pbx_heatpump.Left = fra_unit2b.Left - 60
        pbx_heatpump.Top = fra_unit2b.Top - pbx_heatpump.Height

        'warmteaanvoer
        pbx_plus.Left = pbx_heatpump.Left + 0.5 * pbx_heatpump.Width - 0.5 * pbx_plus.Width
        pbx_plus.Top = pbx_heatpump.Top - 30

        Lbl_UNIT2a_Con.Left = pbx_munit2a_c.Left
        Lbl_UNIT2a_Con.Top = pbx_munit2a_c.Top + pbx_munit2a_c.Height + 3

        Lbl_UNIT2b_Con.Left = pbx_munit2b_c.Left
        Lbl_UNIT2b_Con.Top = pbx_munit2b_c.Top + pbx_munit2b_c.Height + 3

        Lbl_UNIT4_Con.Left = pbx_munit4_c.Left
        Lbl_UNIT4_Con.Top = pbx_munit4_c.Top + pbx_munit4_c.Height + 3

        Lbl_UNIT5_Con.Left = pbx_munit5_c.Left
        Lbl_UNIT5_Con.Top = pbx_munit5_c.Top + pbx_munit5_c.Height + 3

        Lbl_UNIT8_Con.Left = pbx_munit8_c.Left
        Lbl_UNIT8_Con.Top = pbx_munit8_c.Top + pbx_munit8_c.Height + 3

        Lbl_UNITs_Con.Left = munit6a.Left
        ' Puts Lbl_UNITs_Con below munit6a by munit6a's height plus a connector height, less 10
        ' pixels.
        Lbl_UNITs_Con.Top = munit6a.Top + munit6a.Height + pbx_munit2a_c.Height - 10

        'label
        lbl_e_input2.Left = pbx_heatpump.Left + pbx_heatpump.Width
        lbl_e_input2.Top = pbx_heatpump.Top + 0.5 * pbx_heatpump.Height

        ' Lbl_UNIT_kw and then Lbl_UNIT_t1 are stacked upward from pbx_plus, each shifted left, so
        ' pbx_plus must be placed first.
        Lbl_UNIT_kw.Left = pbx_plus.Left - 10
        Lbl_UNIT_kw.Top = pbx_plus.Top - pbx_plus.Height

        Lbl_UNIT_t1.Left = Lbl_UNIT_kw.Left - 30
        Lbl_UNIT_t1.Top = Lbl_UNIT_kw.Top - Lbl_UNIT_kw.Height

        ' Called only after every position above is final.
        teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()

    End Sub

#End Region

#Region "algemene procedures"

    ''' <summary>
    ''' Cbo_wtw_k's selected index decides what the scroll changes. Index 8, or -1 when nothing is
    ''' selected, matches no case, so scrolling then changes neither value nor label.
    ''' </summary>
    Private Sub Hsb_wtw_w_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w.Scroll

        Select Case Cbo_wtw_k.SelectedIndex
            Case 0, 1, 2, 3, 5, 6, 7
                ' Takes the scrollbar's integer value as a percentage, so 75 is shown as "wtw:
                ' 75%".
                wtw_rendement = Hsb_wtw_w.Value
                lbl_wtw_waarde.Text = "wtw: " & wtw_rendement & "%"

            Case 4, 9
                wtw_rendement = 0
                ' Reads Hsb_wtw_w_koelen rather than the bar being scrolled. VB's / gives a
                ' Double, so 185 becomes 18.5 and is shown as "18.5 'C".
                obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
                lbl_wtw_waarde.Text = Hsb_wtw_w_koelen.Value / 10 & " 'C"
        End Select

    End Sub
#End Region

End Class
