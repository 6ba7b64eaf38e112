''' <summary>The air-units window (Form3) as File > Air_Units opens it.</summary>
Public Class Form3Tests

    ''' <summary>
    ''' Windows.WithChild is given the menu item of the main window that opens Form3; body receives
    ''' the opened form.
    ''' </summary>
    Private Shared Sub WithForm3(body As Action(Of Form3))
        Windows.WithChild(Of Form3)(Function(m) m.AirUnitsToolStripMenuItem, body)
    End Sub

    ''' <summary>
    ''' Unit 1's temperature label is named Lbl_UNIT1_T, while other units use Lbl_UNITn_TEmp.
    ''' Returns temperature, rv, abs and ekj texts in that order; for n = 3 it reads Lbl_UNIT3_TEmp,
    ''' Lbl_UNIT3_rv, Lbl_UNIT3_abs and Lbl_UNIT3_ekj. Find searches nested containers, and (0)
    ''' throws if a name is missing.
    ''' </summary>
    Private Shared Function Unit(f As Form3, n As Integer) As String()
        Return {f.Controls.Find("Lbl_UNIT" & n & If(n = 1, "_T", "_TEmp"), True)(0).Text, f.Controls.Find("Lbl_UNIT" & n & "_rv", True)(0).Text, f.Controls.Find("Lbl_UNIT" & n & "_abs", True)(0).Text, f.Controls.Find("Lbl_UNIT" & n & "_ekj", True)(0).Text}
    End Function

    <Fact>
    Sub Outdoor_box_shows_the_outdoor_air_and_follows_the_altitude()
        WithForm3(Sub(f)
                      Assert.Equal({"1 'C", "50 %RV", "2.02 g/kg", "6.04 kJ", "1013 mBar", "0 Meter"},
                                   {f.lbl_bUNIT_TEMP.Text, f.lbl_bUNIT_rv.Text, f.lbl_bUNIT_abs.Text, f.lbl_buNIT_ekj.Text, f.lbl_bUNIT_ld.Text, f.lbl_bUNIT_hoogte.Text})
                      ' At 960 on hsb_b_ld, the same 50 %RV air reads 2.25 g/kg instead of 2.02
                      ' g/kg, since lower pressure raises the moisture content at equal relative
                      ' humidity. The window title shows the altitude with two spaces before M.
                      Ui.Scroll(f.hsb_b_ld, 960)
                      Assert.Equal({"913 mBar", "960 Meter", "2.25 g/kg"}, {f.lbl_bUNIT_ld.Text, f.lbl_bUNIT_hoogte.Text, f.lbl_bUNIT_abs.Text})
                      Assert.Contains("960  M", f.Text)
                      Assert.Contains("913 mBar", f.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Units_follow_their_kind_and_value_and_pass_the_air_on()
        WithForm3(Sub(f)
                      ' With default settings, units 3 and 4 end at 69.42 and 100 %RV, and unit 4
                      ' shows 0.25 g/kg in Lbl_UNIT4_Con.
                      Assert.Equal({"0 'C", "53.75 %RV"}, Unit(f, 1).Take(2))
                      Assert.Equal({"2 'C", "46.54 %RV"}, Unit(f, 2).Take(2))
                      Assert.Equal({"2 'C", "69.42 %RV", "3.02 g/kg"}, Unit(f, 3).Take(3))
                      Assert.Equal({"0 'C", "100 %RV", "3.78 g/kg"}, Unit(f, 4).Take(3))
                      Assert.Equal("0.25 g/kg", f.Lbl_UNIT4_Con.Text)
                      ' Changing unit 2's kind also moves unit 3 to -1 'C, so unit 3 follows unit
                      ' 2's outlet air. A slider value of -30 then gives -3 'C, and unit 3 reaches
                      ' 100 %RV.
                      f.ComboBox2.SelectedIndex = 0
                      Assert.Equal({"-1 'C", "-1 'C"}, {Unit(f, 2)(0), Unit(f, 3)(0)})
                      Ui.Scroll(f.HScrollBar2, -30)
                      Assert.Equal({"-3 'C", "-3 'C", "100 %RV"}, {Unit(f, 2)(0), Unit(f, 3)(0), Unit(f, 3)(1)})
                  End Sub)
    End Sub

    <Fact>
    Sub Sliders_reach_the_top_of_their_range()
        WithForm3(Sub(f)
                      ' ScrollToEnd checks the upper ends: 60 %RV for hsb_b_rv, and 2 g/kg for
                      ' HScrollBar3 once ComboBox3 is at index 3.
                      Ui.ScrollToEnd(f.hsb_b_rv)
                      Assert.Equal("60 %RV", f.lbl_bUNIT_rv.Text)
                      f.ComboBox3.SelectedIndex = 3
                      Ui.ScrollToEnd(f.HScrollBar3)
                      Assert.Equal("2 g/kg", f.Lbl_UNIT_3_WAARDE.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Water_humidifiers_start_from_the_incoming_air()
        WithForm3(Sub(f)
                      ' Switching ComboBox2 through index 0 to index 3 leaves unit 2 at 0 'C, the
                      ' incoming air from unit 1.
                      f.ComboBox2.SelectedIndex = 0
                      f.ComboBox2.SelectedIndex = 3
                      Assert.Equal("0 'C", Unit(f, 2)(0))
                      ' With unit 1 at index 3 and its slider at 0, all four of its labels equal
                      ' the outdoor box values, so its air passes through unchanged.
                      f.ComboBox1.SelectedIndex = 3
                      Ui.Scroll(f.HScrollBar1, 0)
                      Assert.Equal({"1 'C", "50 %RV", "2.02 g/kg", "6.04 kJ"}, Unit(f, 1))
                  End Sub)
    End Sub

    <Fact>
    Sub Airflow_sets_the_air_mass_and_rescales_the_energy()
        WithForm3(Sub(f)
                      Assert.Equal("1.43Kw", f.lbl_vunit2.Text)
                      ' At 2500 on HScrollBar5 the air mass is 3214.1 kg/h, and dividing by 3600
                      ' gives the 0.893 kg/s label. The energy label rises from 1.43Kw to 1.79Kw.
                      Ui.Scroll(f.HScrollBar5, 2500)
                      Assert.Equal({"3214.1 kg Air/h", "0.893 kg Air/s"}, {f.lbl_b_kg_lucht.Text, f.lbl_b_kg_lucht_s.Text})
                      Assert.Equal("1.79Kw", f.lbl_vunit2.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Fan_power_follows_airflow_pressure_and_efficiency()
        WithForm3(Sub(f)
                      ' Fan kind index 4, with sliders at 50, 2000 and 25, gives 1111 W.
                      f.ComboBox1.SelectedIndex = 4
                      Ui.Scroll(f.HScrollBar1, 50)
                      Ui.Scroll(f.HScrollBar5, 2000)
                      Ui.Scroll(f.hsb_varunit1, 25)
                      Assert.Equal("1111 W", f.lbl_vunit1.Text)
                  End Sub)
    End Sub

    <Fact>
    Sub Print_screen_prints_the_window_on_one_landscape_page()
        WithForm3(Sub(f)
                      Windows.AssertPrintsOnePage(f.PrintDocument1, f.Print_screen)
                  End Sub)
    End Sub
End Class
