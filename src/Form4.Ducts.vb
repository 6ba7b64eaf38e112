Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows obj_buiten in the outdoor box, as Form3's tekst_bunit does in Form3's.
    ''' </summary>
    Sub tekst_bunit()
        lbl_mbUNIT_TEMP.Text = obj_buiten.temp & " 'C"
        lbl_mbUNIT_rv.Text = Math.Round(obj_buiten.rel_vocht * 100, 2) & " %RV"
        lbl_mbUNIT_abs.Text = Math.Round(obj_buiten.abs_vocht, 2) & " g/kg"
        lbl_MBUNIT_ekj.Text = Math.Round(obj_buiten.enthalpie, 2) & " kJ"
        lbl_mbUNIT_ld.Text = obj_buiten.luchtdruk & " mBar"
        lbl_mbUNIT_hoogte.Text = obj_buiten.hoogte & " Meter"
    End Sub

    ''' <summary>
    ''' Damper control: hsb_kleppen is the recirculated percentage of the supply flow. The flow
    ''' split and its labels come from hsb_flow_Scroll; the servo shows the outdoor share.
    ''' </summary>
    Private Sub sturing_kleppen()
        hsb_flow_Scroll(hsb_flow, Nothing)
        lbl_klep_servo.Text = (100 - hsb_kleppen.Value) & "%"
    End Sub

    Private Sub hsb_kleppen_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_kleppen.Scroll
        sturing_kleppen()
    End Sub

    ''' <summary>
    ''' Room air (munit6a): temperature in tenths of a degree, humidity in percent, recalculated as
    ''' in Form4_Load. Timer1 shows it on its next tick.
    ''' </summary>
    Private Sub hsb_unit6_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_unit6_t.Scroll, hsb_unit6_rv.Scroll
        obj_munit6a.temp = hsb_unit6_t.Value / 10
        obj_munit6a.rel_vocht = hsb_unit6_rv.Value / 100
        obj_munit6a.abs_vocht = 0
        obj_munit6a.ntb = 0
        obj_munit6a.berekening(obj_munit6a.luchtdruk, obj_munit6a.temp, obj_munit6a.rel_vocht, obj_munit6a.abs_vocht, obj_munit6a.ntb, obj_munit6a.enthalpie)
    End Sub

    ''' <summary>
    ''' Ducts of the coil, wheel and heat pump layouts: supply along the upper row from the outdoor
    ''' box through the units to the room, extract along the lower row to the exhaust box. The
    ''' exchanger joins fra_wtw_T and fra_wtw_a.
    ''' </summary>
    Private Sub teken_kanalen_wtw()
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = 0.5 * mbuitenunit.Height
        x2 = fra_unit5.Left + fra_unit5.Width + 10
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        teken_kanalen_ruimte()

        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        ys = 0.5 * mbuitenunit.Height
        teken_vierkant_zwart(munits, fra_wtw_T.Left - 5, ys, fra_wtw_T.Width + 10, y2 - ys)
        teken_kanalen_recirculatie()
    End Sub

    ''' <summary>
    ''' Ducts of the crossflow layout: the supply runs from the upper row to the units on the lower
    ''' row, the extract from the room on the upper row to the exhaust box on the lower row, and
    ''' the two cross in the exchanger behind fra_unit1a.
    ''' </summary>
    Private Sub teken_kanalen_kruisstroom()
        xs = 0.5 * (fra_unit1a.Left + fra_unit1a.Width + fra_unit2b.Left)
        ys = 0.5 * (0.5 * mbuitenunit.Height + fra_wtw_a.Top + 0.5 * fra_wtw_a.Height)

        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = 0.5 * mbuitenunit.Height
        x2 = xs - 40
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        x2 = xs + 40
        y2 = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit5.Left + fra_unit5.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        teken_kanalen_ruimte()

        x2 = xs + 40
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        x2 = xs - 40
        y2 = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit8.Left + fra_unit8.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        teken_kanalen_recirculatie()

        teken_vierkant_zwart(munits, xs - 40, ys - 40, 80, 80)
    End Sub

    ''' <summary>
    ''' Ducts of the heat-pipe layout: the outdoor air and the extract air both pass pbx_sellero;
    ''' the supply rises to the units and the exhaust leaves to fra_unit8 on its right.
    ''' </summary>
    Private Sub teken_kanalen_sellero()
        x1 = mbuitenunit.Left + mbuitenunit.Width
        y1 = mbuitenunit.Top + 0.5 * mbuitenunit.Height
        x2 = pbx_sellero.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = pbx_sellero.Left + 0.25 * pbx_sellero.Width
        y1 = pbx_sellero.Top
        x2 = x1
        y2 = munit3.Top + 0.5 * munit3.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y1 = y2
        x2 = fra_unit5.Left + fra_unit5.Width + 10
        teken_pijl_blauw(munits, x1, y1, x2, y2)
        teken_kanalen_ruimte()

        x2 = pbx_sellero.Left + 0.75 * pbx_sellero.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = x2
        y2 = pbx_sellero.Top + pbx_sellero.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = pbx_sellero.Left + pbx_sellero.Width
        y1 = pbx_sellero.Top + 0.5 * pbx_sellero.Height
        x2 = fra_unit8.Left
        y2 = y1
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        teken_vierkant_zwart(munits, pbx_sellero.Left - 5, pbx_sellero.Top - 5, pbx_sellero.Width + 10, pbx_sellero.Height + 10)
    End Sub

    ''' <summary>
    ''' From the end of the supply (x2, y2) down or up to the room and into it. The extract then
    ''' starts at the room's left side, where x1, y1 and y2 are left.
    ''' </summary>
    Private Sub teken_kanalen_ruimte()
        x1 = x2
        y1 = y2
        y2 = fra_room.Top + 0.5 * fra_room.Height
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        y1 = y2
        x2 = fra_room.Left + fra_room.Width
        teken_pijl_blauw(munits, x1, y1, x2, y2)

        x1 = fra_room.Left
    End Sub

    ''' <summary>
    ''' In the damper layouts the recirculated air rises through kleppen_3 from the extract row to
    ''' the supply row.
    ''' </summary>
    Private Sub teken_kanalen_recirculatie()
        If kleppen_3.Visible Then
            x1 = kleppen_3.Left + 0.5 * kleppen_3.Width
            y1 = fra_wtw_a.Top + 0.5 * fra_wtw_a.Height
            y2 = 0.5 * mbuitenunit.Height
            teken_pijl_blauw(munits, x1, y1, x1, y2)
        End If
    End Sub

End Class
