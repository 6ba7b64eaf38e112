''' <summary>The mixed-air units window (Form4) as File > Mixair_units opens it.</summary>
Public Class Form4Tests

    ''' <summary>
    ''' Windows.WithChild opens Form4 through the main window's Mixair_units menu item and hands it
    ''' to body.
    ''' </summary>
    Private Shared Sub WithForm4(body As Action(Of Form4))
        Windows.WithChild(Of Form4)(Function(m) m.MixairUnitsToolStripMenuItem, body)
    End Sub

    <Fact>
    Sub Outdoor_box_shows_the_outdoor_air_and_follows_its_sliders()
        WithForm4(Sub(f)
                      Assert.Equal({"10 'C", "50 %RV", "3.79 g/kg", "19.52 kJ", "1013 mBar", "0 Meter"},
                                   {f.lbl_mbUNIT_TEMP.Text, f.lbl_mbUNIT_rv.Text, f.lbl_mbUNIT_abs.Text, f.lbl_MBUNIT_ekj.Text, f.lbl_mbUNIT_ld.Text, f.lbl_mbUNIT_hoogte.Text})
                      ' Slider 150 shows 15 'C and slider 60 shows 60 %RV. At 960 on hsb_mb_ld,
                      ' both the labels and the window title show 913 mBar and 960 metres.
                      Ui.Scroll(f.hsb_mb_t, 150)
                      Ui.Scroll(f.hsb_mb_rv, 60)
                      Assert.Equal({"15 'C", "60 %RV", "6.35 g/kg", "30.99 kJ"},
                                   {f.lbl_mbUNIT_TEMP.Text, f.lbl_mbUNIT_rv.Text, f.lbl_mbUNIT_abs.Text, f.lbl_MBUNIT_ekj.Text})
                      Ui.Scroll(f.hsb_mb_ld, 960)
                      Assert.Equal("913 mBar", f.lbl_mbUNIT_ld.Text)
                      Assert.Equal("960 Meter", f.lbl_mbUNIT_hoogte.Text)
                      Assert.Contains("960  M", f.Text)
                      Assert.Contains("913 mBar", f.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Damper_splits_the_supply_flow_and_the_mixed_air_follows_the_shares()
        WithForm4(Sub(f)
                      ' At flow 10 and damper 30, the servo reads 70% and the supply of 1 kg/s
                      ' splits into 0.3 kg/s recirculated and 0.7 kg/s outdoor air. The outdoor
                      ' 0.58 m³/s times 3600 gives 2100 m³/h.
                      Ui.Scroll(f.hsb_flow, 10)
                      Ui.Scroll(f.hsb_kleppen, 30)
                      Assert.Equal({"70%", "0.3 kg/s", "0.7 kg /s", "0.58 m³/s", "2100 m³/h"},
                                   {f.lbl_klep_servo.Text, f.lbl_qm_rec.Text, f.lbl_qm_buit.Text, f.lbl_qm_buit_m3.Text, f.lbl_qm_buit_m3_h.Text})
                      ' At flow 50 the same 30/70 split gives 1.5 and 3.5 kg/s out of 5, and 5
                      ' times 2100 gives 10500 m³/h. The extract flow equals the outdoor flow, 3.5
                      ' kg/s.
                      Ui.Scroll(f.hsb_flow, 50)
                      Assert.Equal({"5 kg /s", "1.5 kg/s", "3.5 kg /s", "2.92 m³/s", "10500 m³/h", "3.5 kg /s"},
                                   {f.fra_qm_toev.Text, f.lbl_qm_rec.Text, f.lbl_qm_buit.Text, f.lbl_qm_buit_m3.Text, f.lbl_qm_buit_m3_h.Text, f.lbl_qm_afv.Text})
                      ' The return temperature is read before the tick. After one Timer1 tick, the
                      ' mixed air must equal the mass-weighted mean, for example (3.5·10 +
                      ' 1.5·20)/5 = 13 'C, rounded to one decimal.
                      Dim returnAir = f.obj_munit7b.temp
                      Ui.Tick(f.Timer1)
                      Dim mixed = (3.5 * obj_buiten.temp + 1.5 * returnAir) / 5
                      Assert.Equal(Math.Round(mixed, 1) & " 'C", f.Lbl_UNIT1a_T.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Room_sliders_recalculate_the_room_air()
        WithForm4(Sub(f)
                      ' Room slider 210 gives 21 'C at 50 %; at 220 the moisture and enthalpy rise
                      ' to 8.2 g/kg and 42.84 kJ.
                      Ui.Scroll(f.hsb_unit6_t, 210)
                      Ui.Pump(0.7)
                      Assert.Equal({"21 'C", "50 %", "7.7 g/kg", "40.57 kJ"},
                                   {f.Lbl_UNIT6a_T.Text, f.Lbl_UNIT6a_rv.Text, f.Lbl_UNIT6a_abs.Text, f.Lbl_UNIT6a_ekj.Text})
                      Ui.Scroll(f.hsb_unit6_t, 220)
                      Ui.Pump(0.7)
                      Assert.Equal({"8.2 g/kg", "42.84 kJ"}, {f.Lbl_UNIT6a_abs.Text, f.Lbl_UNIT6a_ekj.Text})
                  End Sub)
    End Sub

    <Fact>
    Sub Heat_recovery_types_lay_out_draw_their_ducts_and_set_their_defaults()
        WithForm4(Sub(f)
                      ' Holds the expected default efficiency for types 0 to 3. The loop visits
                      ' type 0 last, after types that force the damper.
                      Dim efficiency = {40, 50, 80, 90}
                      For Each type In {1, 2, 3, 5, 4, 6, 7, 8, 0}
                          ' The damper is set back to 30 before each type because types 3 and
                          ' above drive it to 100% with 0 kg/s recirculation. That check only
                          ' means something if the damper started elsewhere.
                          Ui.Scroll(f.hsb_kleppen, 30)
                          f.Cbo_wtw_k.SelectedIndex = type
                          If type = 2 Then Assert.Equal(f.fra_unit7b.Right + 4, f.fra_unit7a.Left)
                          If type = 5 Then Assert.Equal(f.fra_unit8.Right + 15, f.kleppen_2.Left)
                          If type = 8 Then Assert.Equal(f.fra_unit2a.Left, f.fra_unit2b.Left)
                          Ui.Pump(0.3)
                          ' For types up to 5, more than 50 BlueViolet pixels in a capture of
                          ' munits show that ducts were drawn.
                          If type <= 5 Then Assert.True(Ui.CountColour(Ui.Capture(f.munits), Color.BlueViolet) > 50, "ducts of type " & type)
                          If type <= 3 Then
                              Assert.Equal(efficiency(type), f.Hsb_wtw_w.Value)
                              Ui.Tick(f.Timer1)
                              ' The profit text is the efficiency divided by 100, so type 2
                              ' expects "Temperature profit  :0.8".
                              Assert.Equal("Temperature profit  :" & efficiency(type) / 100, f.temperatuurrendement.Text)
                          Else
                              Ui.Tick(f.Timer1)
                          End If
                          If type >= 3 Then Assert.Equal({"100%", "0 kg/s"}, {f.lbl_klep_servo.Text, f.lbl_qm_rec.Text})
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Units_3_to_5_heat_their_inlet_air_and_show_their_condensate()
        WithForm4(Sub(f)
                      ' Each combo passes through index 5 before index 1, so SelectedIndexChanged
                      ' fires even if the combo already stood at 1.
                      f.Cbo_unit3.SelectedIndex = 5
                      f.Cbo_unit3.SelectedIndex = 1
                      Ui.Scroll(f.hsb_unit3_w, 20)
                      f.Cbo_unit4.SelectedIndex = 5
                      f.Cbo_unit4.SelectedIndex = 1
                      ' The top of hsb_unit4_w reads 5 'C. At slider value 30 the value label
                      ' moves to the left edge of munit4_pic.
                      Ui.ScrollToEnd(f.hsb_unit4_w)
                      Assert.Equal("5 'C", f.Lbl_mUNIT_4_WAARDE.Text)
                      Ui.Scroll(f.hsb_unit4_w, 30)
                      Assert.Equal(f.munit4_pic.Left, f.Lbl_mUNIT_4_WAARDE.Left)
                      Ui.Tick(f.Timer1)
                      ' Unit 3 adds 2 'C at slider 20, and unit 4 adds 3 'C at 30 on top of unit
                      ' 3's outlet, so unit 4 ends 5 'C above obj_munit2b.
                      Assert.Equal(Math.Round(f.obj_munit2b.temp + 2, 1) & " 'C", f.Lbl_UNIT3_T.Text)
                      Assert.Equal(Math.Round(f.obj_munit2b.temp + 5, 1) & " 'C", f.Lbl_UNIT4_T.Text)
                      For Each type In {8, 0}
                          f.Cbo_wtw_k.SelectedIndex = type
                          ' With obj_munit3a saturated, one Timer2 tick shows unit 3's condensate
                          ' picture for type 0 but not for type 8.
                          f.obj_munit3a.rel_vocht = 1
                          Ui.Tick(f.Timer2)
                          Assert.Equal(type <> 8, f.pbx_munit3_c.Visible)
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Wheel_condensate_leaves_the_total_with_its_marker()
        WithForm4(Sub(f)
                      f.Cbo_wtw_k.SelectedIndex = 2
                      Ui.Tick(f.Timer1)
                      ' The wheel type gets saturated air on one side and room air 2 g/kg wetter.
                      ' Its condensate label must fill, then clear again once rel_vocht drops to
                      ' 0.5.
                      f.obj_munit7b.rel_vocht = 1
                      f.obj_munit6a.abs_vocht = f.obj_munit7b.abs_vocht + 2
                      Ui.Tick(f.Timer2)
                      Ui.Tick(f.Timer2)
                      Assert.NotEqual("", f.Lbl_UNITs_Con.Text)
                      f.obj_munit7b.rel_vocht = 0.5
                      Ui.Tick(f.Timer2)
                      Ui.Tick(f.Timer2)
                      Assert.Equal("", f.Lbl_UNITs_Con.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Info_opens_the_window_of_the_chosen_type()
        WithForm4(Sub(f)
                      ' Maps each Cbo_wtw_k index 0 to 8 to the class name of its info window;
                      ' indices 4 to 7 all open info_warmtepomp.
                      Dim windows = {"info_twincoil", "info_kruisstroomwisselaar", "info_warmtewiel", "info_sellero", "info_warmtepomp", "info_warmtepomp", "info_warmtepomp", "info_warmtepomp", "Info_evmelor"}
                      For type = 0 To 8
                          f.Cbo_wtw_k.SelectedIndex = type
                          f.Info.PerformClick()
                          ' The last form in OpenForms is taken as the one just opened, so each
                          ' info window is closed before the next type.
                          Dim info = Application.OpenForms.Cast(Of Form)().Last()
                          Assert.Equal(windows(type), info.GetType().Name)
                          Assert.NotEqual("", CType(info.Controls("TextBox1"), TextBox).Text)
                          info.Close()
                      Next
                  End Sub)
    End Sub

    <Fact>
    Sub Print_screen_prints_the_window_on_one_landscape_page()
        WithForm4(Sub(f)
                      ' The test supplies the PrintDocument and the button that starts the print.
                      Windows.AssertPrintsOnePage(f.PrintDocument1, f.Btn_print_screen)
                  End Sub)
    End Sub
End Class
