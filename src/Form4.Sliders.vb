' Handles the unit form's sliders, resizing, painting, printing and info button, turning
' scroll-bar positions into form fields, air-state object values and label text. Each slider
' handler scales its raw Value, stores it, then rewrites the matching label or frame caption. The
' outside-air sliders also rerun obj_buiten.berekening and then tekst_bunit, so the displayed
' state follows the new input. Cbo_wtw_k.SelectedIndex chooses both the duct drawing done on each
' repaint and the info form that Info opens. Printing takes two steps: CaptureScreen must fill
' memoryImage before PrintDocument1.Print raises PrintPage, which draws that bitmap.
Option Explicit On

Partial Public Class Form4
    Inherits System.Windows.Forms.Form


    Private Sub hsb_flow_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_flow.Scroll
        ' The slider works in tenths, so a Value of 50 gives a supply flow of 5 kg/s.
        qm_toev = hsb_flow.Value / 10
        fra_qm_toev.Text = qm_toev & " kg /s"

        ' hsb_kleppen is used as a percentage, and Value/1000 times the flow slider equals that
        ' share of qm_toev. With kleppen at 30 and flow at 50, this gives 0.03 × 50 = 1.5 kg/s,
        ' and the remaining 70% gives 3.5 kg/s on the next line.
        qm_rec = (hsb_kleppen.Value / 1000) * hsb_flow.Value
        lbl_qm_rec.Text = qm_rec & " kg/s"
        qm_buit = ((100 - hsb_kleppen.Value) / 1000) * hsb_flow.Value
        lbl_qm_buit.Text = qm_buit & " kg /s"
        ' Volume flows divide the mass flow by 1.2 and round to two places, so 3.5 kg/s shows as
        ' 2.92 m³/s. The hourly figure is multiplied by 3600 before rounding, giving 10500 m³/h.
        lbl_qm_buit_m3.Text = Math.Round(qm_buit / 1.2, 2) & " m³/s"
        lbl_qm_buit_m3_h.Text = Math.Round((qm_buit / 1.2) * 3600, 2) & " m³/h"
        ' qm_afv uses the same formula as qm_buit, so both always hold the same value.
        qm_afv = ((100 - hsb_kleppen.Value) / 1000) * hsb_flow.Value
        lbl_qm_afv.Text = qm_afv & " kg /s"
        lbl_qm_afv_m3.Text = Math.Round(qm_afv / 1.2, 2) & " m³/s"
        lbl_qm_afv_m3_h.Text = Math.Round((qm_afv / 1.2) * 3600, 2) & " m³/h"
        ' The rounded volumes are what gets stored in qm_toev_m3 and qm_toev_m3_h, not only what
        ' is displayed.
        qm_toev_m3 = Math.Round(qm_toev / 1.2, 2)
        qm_toev_m3_h = Math.Round((qm_toev / 1.2) * 3600, 2)
        Lbl_qm_toev_m3.Text = qm_toev_m3 & " m³/s"
        Lbl_qm_toev_m3_h.Text = qm_toev_m3_h & " m³/h"
    End Sub

    Private Sub Form4_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        ' This runs on every repaint, so the ducts are redrawn whenever the form is invalidated.
        ' Indices 0, 2, 4 and 5 share teken_kanalen_wtw, while no selection (index -1) or an index
        ' above 8 draws nothing.
        Select Case Cbo_wtw_k.SelectedIndex
            Case 0
                teken_kanalen_wtw()
            Case 1
                teken_kanalen_kruisstroom()
            Case 2
                teken_kanalen_wtw()
            Case 3
                teken_kanalen_sellero()
            Case 4
                teken_kanalen_wtw()
            Case 5
                teken_kanalen_wtw()
            Case 6
                teken_kanalen_warmtepomp_warmtewisselaar_hoog_rendement()
            Case 7
                teken_kanalen_warmtepomp_warmtewisselaar_adiab_koeling()
            Case 8
                teken_kanalen_evmelor_dehumidification_before_heat_cold_regain()
        End Select
    End Sub

    Private Sub Hsb_tw_v_rendement_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_tw_v_rendement.Scroll
        ' The raw slider Value is stored unscaled and shown as a percentage.
        tw_v_rend = Hsb_tw_v_rendement.Value
        Lbl_tw_v_rend.Text = "tw_H2O " & tw_v_rend & "%"
    End Sub


    Private Sub Form4_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.SizeChanged
        ' All widths follow munits.Width at one thirtieth, one sixteenth or one eleventh. With
        ' munits at 960 pixels, that gives 32, 60 and 87, because assigning the Double to Width
        ' rounds it to the nearest integer.
        kleppen_1.Width = munits.Width / 30
        kleppen_2.Width = munits.Width / 30
        GroupBox3.Width = munits.Width / 30
        GroupBox5.Width = munits.Width / 30
        fra_unit1a.Width = munits.Width / 16
        fra_unit1b.Width = munits.Width / 16
        fra_unit2a.Width = munits.Width / 16
        fra_unit2b.Width = munits.Width / 16
        munit3.Width = munits.Width / 11
        fra_unit3.Width = munits.Width / 16
        munit4.Width = munits.Width / 11

        fra_unit4.Width = munits.Width / 16
        munit5.Width = munits.Width / 11
        munit6a.Width = munits.Width / 11
        fra_qm_toev.Width = munits.Width / 11
        fra_room.Width = munits.Width / 11
        fra_unit5.Width = munits.Width / 16
        fra_unit6b.Width = munits.Width / 16
        fra_unit6b.Width = munits.Width / 16
        fra_unit7a.Width = munits.Width / 16
        fra_unit7b.Width = munits.Width / 16

        ' Pictures are centred after the widths change, so they use the new container width. For
        ' example, munit3 at 87 wide with a 40-wide picture gives Left 23.5, which rounds to 24,
        ' and Top sits one pixel below the combo box.
        munit3_pic.Left = (0.5 * munit3.Width) - (0.5 * munit3_pic.Width)
        munit3_pic.Top = Cbo_unit3.Top + Cbo_unit3.Height + 1

        munit4_pic.Left = (0.5 * munit4.Width) - (0.5 * munit4_pic.Width)
        munit4_pic.Top = Cbo_unit4.Top + Cbo_unit4.Height + 1

        munit5_pic.Left = (0.5 * munit5.Width) - (0.5 * munit5_pic.Width)
        munit5_pic.Top = Cbo_unit5.Top + Cbo_unit5.Height + 1

    End Sub

    Private Sub hsb_mb_t_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_t.Scroll
        ' The temperature is in tenths, so a Value of 215 gives 21.5.
        obj_buiten.temp = hsb_mb_t.Value / 10
        ' The recalculation uses the current pressure, temperature and relative humidity together
        ' with obj_munit1a.ntb.
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_munit1a.ntb, obj_buiten.enthalpie)

        ' The copies into a to d are taken after berekening, so they carry the recalculated
        ' values.
        a = obj_buiten.temp            'temp us
        b = obj_buiten.luchtdruk           'us druk
        c = obj_buiten.rel_vocht           'rv us
        d = obj_buiten.abs_vocht    ' gram/ kg lucht

        tekst_bunit()
    End Sub

    Private Sub hsb_mb_rv_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_rv.Scroll
        ' The percentage becomes a fraction, so a Value of 65 stores 0.65.
        obj_buiten.rel_vocht = hsb_mb_rv.Value / 100
        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_munit1a.ntb, obj_buiten.enthalpie)
        tekst_bunit()
    End Sub

    Private Sub hsb_mb_ld_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_mb_ld.Scroll
        obj_buiten.hoogte = hsb_mb_ld.Value
        ' ntb and abs_vocht are cleared before recalculating with the new pressure.
        obj_buiten.ntb = 0
        obj_buiten.abs_vocht = 0
        ' Pressure falls linearly with height from 1013 and is rounded to one decimal, so 480 m
        ' gives 1013 - 50 = 963.0 mBar.
        obj_buiten.luchtdruk = Math.Round(1013 - (obj_buiten.hoogte) / 9.6, 1)

        obj_buiten.berekening(obj_buiten.luchtdruk, obj_buiten.temp, obj_buiten.rel_vocht, obj_buiten.abs_vocht, obj_munit1a.ntb, obj_buiten.enthalpie)

        ' The title bar is rebuilt with the new height and pressure, and the three controls below
        ' are hidden.
        Me.Text = str_versie & "Mixed_air_units         " & str_hoogte & " " & obj_buiten.hoogte & "  M        " & str_luchtdruk & obj_buiten.luchtdruk & " mBar "
        mpomp.Visible = False
        warmtepomp.Visible = False
        mwarmtewiel.Visible = False
        tekst_bunit()
    End Sub


    Private Sub Btn_print_screen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_print_screen.Click
        ' The capture has to happen before Print, because PrintPage only draws the stored bitmap.
        ' Landscape is set on the default page settings before printing starts.
        CaptureScreen() ' capture the screen
        PrintDocument1.DefaultPageSettings.Landscape = True
        PrintDocument1.Print()
    End Sub

    Private Sub CaptureScreen()
        Dim myGraphics As Graphics = Me.CreateGraphics()
        Dim s As Size = Me.Size
        ' The previous capture is disposed before it is replaced, so repeated prints do not keep
        ' old bitmaps alive.
        If memoryImage IsNot Nothing Then memoryImage.Dispose()
        memoryImage = New Bitmap(s.Width, s.Height, myGraphics)
        Dim memoryGraphics As Graphics = Graphics.FromImage(memoryImage)
        Dim dc1 As IntPtr = myGraphics.GetHdc
        Dim dc2 As IntPtr = memoryGraphics.GetHdc
        ' BitBlt copies only the client rectangle from the form's device context into the bitmap.
        ' The bitmap is sized to the whole form, so the strip beyond the client size stays as the
        ' new bitmap left it.
        BitBlt(dc2, 0, 0, Me.ClientRectangle.Width, Me.ClientRectangle.Height, dc1, 0, 0, CopyPixelOperation.SourceCopy)
        ' Both device contexts are released before their Graphics objects are disposed.
        myGraphics.ReleaseHdc(dc1)
        memoryGraphics.ReleaseHdc(dc2)
        myGraphics.Dispose()
        memoryGraphics.Dispose()
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The captured bitmap is drawn at the page's top-left corner. HasMorePages is left false,
        ' so exactly one page prints.
        e.Graphics.DrawImage(memoryImage, 0, 0)
    End Sub


    Private Sub Hsb_wtw_w_cop_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w_cop.Scroll
        ' This slider also works in tenths, so a Value of 35 stores cop 3.5 on obj_wtw_b.
        obj_wtw_b.cop = Hsb_wtw_w_cop.Value / 10
        lbl_wtw_w_cop.Text = "cop=" & Hsb_wtw_w_cop.Value / 10
    End Sub

    Private Sub Hsb_wtw_w_koelen_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles Hsb_wtw_w_koelen.Scroll
        ' Value/10 is stored on obj_wtw_a.waarde, while the label shows the same number after
        ' "Cool:".
        obj_wtw_a.waarde = Hsb_wtw_w_koelen.Value / 10
        lbl_wtw_w_koelen.Text = "Cool: " & Hsb_wtw_w_koelen.Value / 10

    End Sub


    Private Sub hsb_wtw_1_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_wtw_1.Scroll
        ' The raw slider Value is stored unscaled, and the frame caption shows it with a percent
        ' sign.
        wtw_rendement_1 = hsb_wtw_1.Value
        fra_wtw_1.Text = hsb_wtw_1.Value & "% "
    End Sub

    Private Sub hsb_wtw_2_Scroll(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles hsb_wtw_2.Scroll
        ' This works the same as hsb_wtw_1, but for the second frame and wtw_rendement_2.
        wtw_rendement_2 = hsb_wtw_2.Value
        fra_wtw_2.Text = hsb_wtw_2.Value & "% "
    End Sub

    ''' <summary>
    ''' Sets Visible to False on the frames, sliders, labels and picture boxes tied to particular
    ''' unit options. It makes nothing visible, so any control needed afterward must be shown again.
    ''' </summary>
    Private Sub wis_objecten()
        fra_wtw_1.Visible = False
        fra_wtw_2.Visible = False
        fra_unit1a.Visible = False
        fra_unit1b.Visible = False
        fra_unit2a.Visible = False
        fra_unit3.Visible = False
        fra_unit4.Visible = False
        fra_unit5.Visible = False
        fra_unit6b.Visible = False
        fra_unit7a.Visible = False
        fra_unit7b.Visible = False
        fra_wtw_1.Visible = False
        fra_wtw_2.Visible = False
        fra_wtw_T.Visible = False
        fra_wtw_a.Visible = False
        GroupBox3.Visible = False
        GroupBox5.Visible = False
        Hsb_tw_v_rendement.Visible = False
        Hsb_wtw_w_cop.Visible = False
        Hsb_wtw_w_koelen.Visible = False
        hsb_kleppen.Visible = False
        Hsb_wtw_w.Visible = False
        kleppen_1.Visible = False
        kleppen_2.Visible = False
        kleppen_3.Visible = False
        lbl_UNIT7b_kw.Visible = False
        lbl_condensor.Visible = False
        lbl_conden.Visible = False
        lbl_compres.Visible = False
        lbl_e_input.Visible = False

        lbl_e_input2.Visible = False
        lbl_evapora.Visible = False
        lbl_evaporator.Visible = False

        lbl_kw_1.Visible = False

        lbl_kw_2.Visible = False
        lbl_klep_servo.Visible = False

        lbl_MBUNIT_ekj.Visible = False
        lbl_wtw_waarde.Visible = False

        lbl_wtw_w_cop.Visible = False
        lbl_wtw_w_koelen.Visible = False
        Lbl_tw_v_rend.Visible = False
        lbl_v_terug.Visible = False

        Lbl_UNIT2b_kw.Visible = False
        Lbl_UNIT2b_ld.Visible = False
        lbl_UNIT7b_kw.Visible = False
        Lbl_UNIT7b_Con.Visible = False

        Lbl_UNIT_kw.Visible = False
        Lbl_UNIT_t1.Visible = False

        Lbl_UNIT2b_ld.Visible = False
        lbl_qm_buit.Visible = False
        lbl_qm_buit_m3.Visible = False
        lbl_qm_buit_m3_h.Visible = False
        munit3.Visible = False
        munit4.Visible = False
        munit5.Visible = False
        munit6a.Visible = False

        Pbx_compressor.Visible = False
        Pbx_condensor.Visible = False
        Pbx_evaporator.Visible = False
        pbx_heatpump.Visible = False
        pbx_heatpump2.Visible = False
        pbx_k_wtw.Visible = False
        pbx_sellero.Visible = False
        pbx_munit1_c.Visible = False
        pbx_munit7b_c.Visible = False
        Pbx_unit2b.Visible = False
        Pbx_unit7b.Visible = False
        pbx_plus.Visible = False
        pbx_min.Visible = False


    End Sub

    Private Sub Info_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Info.Click
        ' Each click opens a new, non-modal info window chosen by Cbo_wtw_k.SelectedIndex. Indices
        ' 4 to 7 share info_warmtepomp, and no selection opens nothing.
        Select Case Cbo_wtw_k.SelectedIndex
            Case 0
                Dim f As New info_twincoil

                f.Show()
            Case 1
                Dim f As New info_kruisstroomwisselaar

                f.Show()
            Case 2
                Dim f As New info_warmtewiel

                f.Show()
            Case 3
                Dim f As New info_sellero

                f.Show()
            Case 4, 5, 6, 7
                Dim f As New info_warmtepomp

                f.Show()
            Case 8
                Dim f As New Info_evmelor

                f.Show()

        End Select
    End Sub
End Class
